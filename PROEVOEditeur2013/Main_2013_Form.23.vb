' Loads the game's database from a profile folder in the DLC-aware mode, and writes the chants
' section back for the base-game save. Charger_DB_After_DLC_1 checks that the install's archive
' files exist, then opens them through the Read_ methods. Each Read_ method turns an archive
' header into a DataTable of offset, size and room, and inflates chosen subfiles into
' Parametres_2013 buffers. Those buffers then go to the section readers before the editor buttons
' are enabled. State is shared through ModuleBase (paths, open streams, index tables, NB_Subfile,
' FileTmp) and Parametres_2013, and the archive streams stay open across all the readers until a
' single Finally block. On save, the section savers run first and the archive writers after them,
' with Save_dt03_Base_Game putting the recompressed chants back inside the room recorded in the
' dt03 index.
Imports System.IO
Imports checksum

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' The wait form is shown once the folder is found, and every later exit closes it: each
    ''' missing-archive branch, the Catch block and the success path. A new exit point must close it
    ''' too.
    ''' </summary>
    Private WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager


#Region "Charger les data du Database Principale AVEC DLC"

#Region "Charger les data du Database Principale sans DLC (update 0 season 1 ) début de la saison"


    ''' <summary>
    ''' Loads the whole database from the install folder in path. The argument is joined directly to
    ''' file names such as "img\dt04.img", so it must end with a path separator. Returns with a
    ''' message when the folder or any required archive is missing. Exceptions from the readers
    ''' reach the caller after the wait form is closed.
    ''' </summary>
    Public Sub Charger_DB_After_DLC_1(path As String)


        Dim exists = System.IO.Directory.Exists(path)
        ' if  exists = false => Faites ceci ; if  exists = True => Faites cela  
        If exists = False Then

            ' When the folder is missing, nothing global has been changed yet, so the previous
            ' load stays intact.
            Parametres_Generaux.MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)

            MessageBox.Show("There is no profile loaded" & vbLf & "Go to Option => Configuration" & vbLf & "Create a profile => Check Load Profile at startup => Save Profile", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return

        Else
            ' If  exists = True => Faites cela
            Me.SplashScreenManager1.ShowWaitForm()

            ' vérifie la version du jeu 
            ' check game version 
            ' ------------------------ 
            Parametres_Generaux.Path_PES = path
            ' From here on, global state changes before the archive checks. A failed check below
            ' still leaves Path_PES, EDIT_MODE and the version labels pointing at this folder.
            Parametres_Generaux.EDIT_MODE = "DB_MODE"
            ' The game executable is looked up as path followed by Original_Game_Exe_Name, which
            ' again needs the trailing separator.
            Parametres_Generaux.Version_Game_OF = ModuleBase.Get_Version_EXE(path & Parametres_Generaux.Original_Game_Exe_Name)
            Me.ToolStripSplitButton_Game_Version.Text = Parametres_Generaux.Version_Game_OF
            ' Version_DLC_OF is not set in this method, so the label shows whatever value it
            ' already holds.
            Me.ToolStripSplitButton_DLC_Version.Text = Parametres_Generaux.Version_DLC_OF


            ' Archives are checked in a fixed order, and the first missing one stops the load.
            ' Paths already stored for earlier archives stay in ModuleBase. dt05_f and dt06 are
            ' checked and recorded, but this method does not read them.
            If File.Exists(Parametres_Generaux.Path_PES & "img\dt04.img") Then
                ModuleBase.Path_dt04 = Parametres_Generaux.Path_PES & "img\dt04.img"

            Else
                Me.SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt04.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If
            ' Charge le "dt05_f.img" 
            ' -------------------
            If File.Exists(Parametres_Generaux.Path_PES & "img\dt05_f.img") Then
                ModuleBase.Path_dt05 = Parametres_Generaux.Path_PES & "img\dt05_f.img"

            Else
                Me.SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt05_f.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If
            ' charge le fichier "dt06.img" ==> stade et effet météo 
            ' --------------------------------------------------
            If File.Exists(Parametres_Generaux.Path_PES & "img\dt06.img") Then
                ModuleBase.Path_dt06 = Parametres_Generaux.Path_PES & "img\dt06.img"

            Else
                Me.SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt06.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If
            ' charge le fichier "dt07.img" ==> kitserver 
            ' --------------------------------------------------
            If File.Exists(Parametres_Generaux.Path_PES & "img\dt07.img") Then
                ModuleBase.Path_dt07 = Parametres_Generaux.Path_PES & "img\dt07.img"

            Else
                Me.SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt07.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If
            ' charge le fichier "dt0b.img" ==> boots , noms des équipes, Callnames ENG et ITA
            ' --------------------------------------------------
            If File.Exists(Parametres_Generaux.Path_PES & "img\dt0b.img") Then
                ModuleBase.Path_dt0b = Parametres_Generaux.Path_PES & "img\dt0b.img"

            Else
                Me.SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt0b.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If
            ' charge le fichier "dt0c.img" ==> Balls
            ' --------------------------------------------------
            If File.Exists(Parametres_Generaux.Path_PES & "img\dt0c.img") Then
                ModuleBase.Path_dt0c = Parametres_Generaux.Path_PES & "img\dt0c.img"

            Else
                Me.SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt0c.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If
            ' charge le fichier "dt0f.img" ==> Contient les fichiers DLC
            ' --------------------------------------------------
            ModuleBase.Path_dt0f = Parametres_Generaux.Path_PES & "img\dt0f.img"
            If File.Exists(Path_dt0f) Then

            Else
                Me.SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt0f.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If

            Try
            ' The readers below run only after every archive has been indexed and its sections
            ' inflated. Read_dt0f runs after the other archives, so any buffer it fills holds the
            ' dt0f copy when the section readers use it.
            Read_dt04_After_DLC()
            Read_dt07()
            Read_dt0b()
            Read_dt0c()
            Read_dt0f()
            ' AVEC DLC 
            Boots_2013_Form.Lire_Boots_DB()
            Balls_2013_Form.Lire_Balls_DB()
            Countries_2013_Form.Lire_Nationalite_DB()
            Players_2013_Form.Read_data_players_DB()
            Teams_2013_Form.Lire_Teamname_DB()
            Teams_2013_Form.Lire_Formations_DB()
            Players_2013_Form.Lire_Rosters_Numbers_DB()

            Teams_2013_Form.Lire_Kits_DB()

            ' Runs after the player data, team names, formations, rosters and kits have been read.
            Players_2013_Form.FindPlayerInTeamAndClub()
            'Creation de la base de donnees des data des equipes sous forme de table pour les teams 
            Teams_DB_Datas_2013.Load_Teams_DB_Datas()

            'Lire les Managers
            ' -----------------
            Teams_2013_Form.Lire_DB_Teams_Manager()
            'Lire les Banderoles
            Teams_2013_Form.Lire_DB_Teams_Banners()
            'Lire les Chants 
            Teams_2013_Form.Lire_Teams_Chants_DB()
            'Lire les Stadiums 
            Lire_Stadiums_DB()
            ' Lire les Logos 
            ' ------------
            Expand_Logos.Load_Logos128_Data_From_DB()

            Players_2013_Form.Lire_Callnames_DB()
            Leagues_2013_Form.Lire_Leagues_Data_DB()
            Countries_2013_Form.Lire_Nationalities_Groups_DB()

            Catch
                ' Closes the wait form before rethrowing. Finally still closes the streams, and
                ' the button initialisation, log entry and status text below are skipped.
                Me.SplashScreenManager1.CloseWaitForm()
                Throw
            Finally
            ' The archive streams opened by the Read_ methods stay open through all the readers
            ' above and are closed here, or when a read fails.
            If Stream_dt04 IsNot Nothing Then Stream_dt04.Close()
            If Stream_dt07 IsNot Nothing Then Stream_dt07.Close()
            If Stream_dt0b IsNot Nothing Then Stream_dt0b.Close()
            If Stream_dt0c IsNot Nothing Then Stream_dt0c.Close()
            If Stream_dt0f IsNot Nothing Then Stream_dt0f.Close()
            End Try
            ' Initialisation : active ou inactive les boutons 
            ' -----------------------------------------------
            Initialisation_DB_After_DLC()
            Parametres_Generaux.MyLog.Write("[PES 2013] DB DLC 1.00 or after loaded", cLog.LEVEL._NORMAL)
            Me.SplashScreenManager1.CloseWaitForm()
            Me.ToolStripStatusLabel_Infos.Text = "[PES 2013] Database DLC 1.00 or after loaded !"

        End If

    End Sub

    Private Sub Read_dt04_After_DLC()

        Dim br As BinaryReader


        ' The stream is kept in ModuleBase and left open after this method returns;
        ' Charger_DB_After_DLC_1 closes it in its Finally block.
        ModuleBase.Stream_dt04 = New FileStream(Path_dt04, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        br = New BinaryReader(Stream_dt04)
        ModuleBase.table_dt04 = New DataTable

        table_dt04.Columns.Add("Offset", Type.GetType("System.Int64"))
        table_dt04.Columns.Add("Taille", Type.GetType("System.Int64"))
        table_dt04.Columns.Add("TailleMax", Type.GetType("System.Int64"))

        Stream_dt04.Seek(4, SeekOrigin.Begin)
        Dim Taille_base As Int64
        Dim Offset_base As Int64

        Dim decomp As String
        Dim NbSubfile As Int32

        ' The count is also stored in NB_Subfile, which Read_dt0f later overwrites with its own
        ' count.
        NbSubfile = br.ReadUInt32
        ModuleBase.NB_Subfile = NbSubfile
        decomp = ""

        ' Boucle 
        For I = 0 To NbSubfile

            Select Case I

                Case 0

                    ModuleBase.row_dt04 = table_dt04.NewRow

                    ' The explicit seek to 8 + I*8 is needed on every step, because reading a
                    ' subfile below moves the stream position away from the header table.
                    Stream_dt04.Seek(8 + I * 8, SeekOrigin.Begin)
                    Offset_base = br.ReadUInt32

                    row_dt04("Offset") = Offset_base

                    Taille_base = br.ReadUInt32

                    row_dt04("Taille") = Taille_base

                    row_dt04("TailleMax") = 0

                    table_dt04.Rows.Add(ModuleBase.row_dt04)


                ' With a single subfile this range is 1 To 0 and matches nothing, so I=1 falls to
                ' Case NbSubfile.
                Case 1 To NbSubfile - 1

                    ModuleBase.row_dt04 = table_dt04.NewRow


                    Stream_dt04.Seek(8 + I * 8, SeekOrigin.Begin)
                    Offset_base = br.ReadUInt32

                    row_dt04("Offset") = Offset_base

                    Taille_base = br.ReadUInt32

                    row_dt04("Taille") = Taille_base

                    row_dt04("TailleMax") = 0

                    table_dt04.Rows.Add(ModuleBase.row_dt04)

                    ' The previous row's room can only be set now, because its end is this row's
                    ' offset.
                    table_dt04.Rows(I - 1).Item("TailleMax") = Offset_base - table_dt04.Rows(I - 1).Item("Offset")

                    'Si la subfile a une certaine valeur
                    Select Case I

                        ' Only indexes from 1 to NbSubfile - 1 reach this test, so a section at
                        ' index 0 or past the table is never inflated here.
                        Case Parametres_2013.Nationalities_DB_2013

                            ' A zero-size entry is skipped, and the Parametres_2013 buffer keeps
                            ' whatever it held before.
                            If Taille_base = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(Taille_base - 1) {}
                                ' New Byte(Taille_base - 1) allocates exactly Taille_base bytes.
                                ' They are read from the subfile's offset, passed to
                                ' BeforeDecompress_Bytes, and then inflated with zlib.
                                Stream_dt04.Seek(Offset_base, SeekOrigin.Begin)
                                Stream_dt04.Read(ModuleBase.FileTmp, 0, Taille_base)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Nationalities_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                        Case Parametres_2013.Nationalities_Groups_DB_2013

                            If Taille_base = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(Taille_base - 1) {}
                                Stream_dt04.Seek(Offset_base, SeekOrigin.Begin)
                                Stream_dt04.Read(ModuleBase.FileTmp, 0, Taille_base)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Nationalities_Groups_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                    End Select


                Case NbSubfile
                    table_dt04.Rows(I - 1).Item("TailleMax") = ModuleBase.Stream_dt04.Length - Offset_base

            End Select

        Next

    End Sub

    ''' <summary>
    ''' Walks the dt0f header the same way Read_dt04_After_DLC walks dt04, filling table_dt0f with
    ''' offset, size and room per entry. Subfiles whose index matches one of the Extra_DLC_
    ''' constants are loaded into the same Parametres_2013 buffers the base sections use, such as
    ''' Players_DB_dt04_Unz, so the section readers see the dt0f versions.
    ''' </summary>
    Private Sub Read_dt0f()

        ModuleBase.Stream_dt0f = New FileStream(Path_dt0f, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim br As New BinaryReader(Stream_dt0f)
        ModuleBase.table_dt0f = New DataTable
        table_dt0f.Columns.Add("Offset", Type.GetType("System.Int64"))
        table_dt0f.Columns.Add("Taille", Type.GetType("System.Int64"))
        table_dt0f.Columns.Add("TailleMax", Type.GetType("System.Int64"))
        ModuleBase.Stream_dt0f.Seek(4, SeekOrigin.Begin)
        Dim taillebase_dt0f As Int64
        Dim offsetbase_dt0f As Int64
        Dim decomp As String

        Dim NbSubfile_dt04 As Int32
        'on lit la taille 
        NbSubfile_dt04 = br.ReadUInt32
        ' Overwrites NB_Subfile, so after a load it holds dt0f's subfile count rather than dt04's.
        ModuleBase.NB_Subfile = NbSubfile_dt04
        decomp = ""

        For I = 0 To NbSubfile_dt04

            Select Case I
                Case 0

                    ModuleBase.row_dt0f = ModuleBase.table_dt0f.NewRow
                    Stream_dt0f.Seek(8 + I * 8, SeekOrigin.Begin)
                    offsetbase_dt0f = br.ReadUInt32
                    row_dt0f("Offset") = offsetbase_dt0f
                    taillebase_dt0f = br.ReadUInt32
                    row_dt0f("Taille") = taillebase_dt0f
                    row_dt0f("TailleMax") = 0
                    table_dt0f.Rows.Add(ModuleBase.row_dt0f)


                Case 1 To NbSubfile_dt04 - 1

                    ModuleBase.row_dt0f = ModuleBase.table_dt0f.NewRow
                    ModuleBase.Stream_dt0f.Seek(8 + I * 8, SeekOrigin.Begin)
                    offsetbase_dt0f = br.ReadUInt32
                    row_dt0f("Offset") = offsetbase_dt0f
                    taillebase_dt0f = br.ReadUInt32
                    row_dt0f("Taille") = taillebase_dt0f
                    row_dt0f("TailleMax") = 0
                    table_dt0f.Rows.Add(ModuleBase.row_dt0f)
                    ' The room of row I-1 is the gap up to this entry's offset, as in dt04.
                    table_dt0f.Rows(I - 1).Item("TailleMax") = offsetbase_dt0f - table_dt0f.Rows(I - 1).Item("Offset")


                    'Si la subfile a une certaine valeur
                    Select Case I


                        Case Parametres_2013.Extra_DLC_Balls_DB_2013

                            ' As in dt04, zero-size entries leave their buffer unchanged; the same
                            ' holds for every section below.
                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                ' The balls section is stored in Balls_dt04_Unz even though it
                                ' comes from dt0f.
                                Parametres_2013.Balls_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If


                        Case Parametres_2013.Extra_DLC_Players_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Players_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                        Case Parametres_2013.Extra_DLC_Boots_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Boots_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If
                        Case Parametres_2013.Extra_DLC_Formations_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Formations_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                        Case Parametres_2013.Extra_DLC_Teams_Names_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Teams_Names_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                        Case Parametres_2013.Extra_DLC_Rosters_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Rosters_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                        Case Parametres_2013.Extra_DLC_Teams_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Teams_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                        Case Parametres_2013.Extra_DLC_Leagues_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Leagues_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                        Case Parametres_2013.Extra_DLC_Kits_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                BeforeDecompress_Bytes(ModuleBase.FileTmp)
                                Parametres_2013.Kits_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If
                        ' The flags subfile is copied raw into Flags_128_dt04, without
                        ' BeforeDecompress_Bytes or inflation.
                        Case Parametres_2013.Extra_DLC_Flags_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                Parametres_2013.Flags_128_dt04 = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(Parametres_2013.Flags_128_dt04, 0, taillebase_dt0f)

                            End If

                        ' Chants and English callnames are inflated directly, without the
                        ' BeforeDecompress_Bytes step used for the other sections. Chants_dt03_Unz
                        ' is the buffer that Save_dt03_Base_Game recompresses.
                        Case Parametres_2013.Extra_DLC_Chants_DB_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                Parametres_2013.Chants_dt03_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                        Case Parametres_2013.Extra_DLC_Callnames_DB_ENG_2013

                            If taillebase_dt0f = 0 Then


                            Else
                                'Lire la subfile 
                                '  --------------
                                ModuleBase.FileTmp = New Byte(taillebase_dt0f - 1) {}
                                Stream_dt0f.Seek(offsetbase_dt0f, SeekOrigin.Begin)

                                Stream_dt0f.Read(ModuleBase.FileTmp, 0, taillebase_dt0f)
                                Parametres_2013.Callnames_dt03_Unz = New PESLib.Misc.Zlib().DeCompress(ModuleBase.FileTmp)

                            End If

                    End Select


                Case NbSubfile_dt04
                    ' offsetbase_dt0f still holds the last entry's offset, so the last row's room
                    ' runs to the end of dt0f.
                    table_dt0f.Rows(I - 1).Item("TailleMax") = ModuleBase.Stream_dt0f.Length - offsetbase_dt0f

            End Select

        Next

    End Sub


    ''' <summary>
    ''' Enables the editors once a DLC-mode load has succeeded.
    ''' </summary>
    Private Sub Initialisation_DB_After_DLC()

        ' Turns off the base-game save item, whose handler is below.
        SaveDatabaseToolStripMenuItem.Enabled = False
        ' In this mode only the DLC save item is enabled: its handler writes the sections into
        ' dt04 and dt0f, where they were read.
        SaveDatabaseToolStripMenuItem1.Enabled = True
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


#End Region


#End Region


#Region "Sauvegarder les data du dt04 contenant le dt03 base Game"

    ''' <summary>
    ''' Runs the section savers first and the archive writers after them. Save_Chants_DB is called
    ''' before Save_dt03_Base_Game, which recompresses Chants_dt03_Unz, so that write uses the
    ''' buffer after Save_Chants_DB has run.
    ''' </summary>
    Private Sub SaveDatabaseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveDatabaseToolStripMenuItem.Click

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

        Save_dt04_Base_Game()
        Save_Chants_DB()
        Save_dt03_Base_Game()
        MessageBox.Show("Database Saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

#End Region

#Region "Sauvegarder les data du dt04"


    ''' <summary>
    ''' Writes the chants section back into dt03 in place. The compressed data, after
    ''' Check_After_Decompress_Bytes, must fit within the room recorded by the dt03 index. A smaller
    ''' result is padded with zeros to the old size, so stale bytes are overwritten and the header
    ''' stays as it was. A larger result that still fits is written, and its new size is stored in
    ''' the header.
    ''' </summary>
    Private Sub Save_dt03_Base_Game()

        Stream_dt03 = New FileStream(Path_dt03, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim File As Byte()
        Dim br As New BinaryReader(Stream_dt03)
        'Modifier le tableau 
        File = New PESLib.Misc.Zlib().Compress(Parametres_2013.Chants_dt03_Unz)
        Check_After_Decompress_Bytes(File)
        Dim TailleBase_dt03 As Int32
        Dim TailleMaxBase_dt03 As Int32
        Dim OffsetBase_dt03 As Int32


        ' The write location is taken from the dt03 index table that Read_dt03 filled, at row
        ' number Parametres_2013.Chants_DB_2013.
        OffsetBase_dt03 = table_dt03.Rows(Parametres_2013.Chants_DB_2013).Item("Offset")
        ' Taille is the size recorded in the header. TailleMax is the gap up to the next subfile,
        ' or to the end of the file.
        TailleBase_dt03 = table_dt03.Rows(Parametres_2013.Chants_DB_2013).Item("Taille")
        TailleMaxBase_dt03 = table_dt03.Rows(Parametres_2013.Chants_DB_2013).Item("TailleMax")

        ' For example, with Taille 500 and TailleMax 800: 450 bytes become 500 padded bytes; 650
        ' bytes are written and the header size becomes 650; 900 bytes are rejected and nothing is
        ' written.
        If File.Length < TailleBase_dt03 Then

            Array.Resize(File, TailleBase_dt03)

        ElseIf File.Length > TailleMaxBase_dt03 Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        'Ici on écris
        '------------
        Stream_dt03.Seek(OffsetBase_dt03, SeekOrigin.Begin)
        Stream_dt03.Write(File, 0, File.Length)
        ' The size field of entry k sits 4 bytes after its offset field, at 12 + k*8, and
        ' BitConverter writes the Int32 in the machine's byte order. A padded or equal-length
        ' result keeps the old size in the header, so after padding that size includes the
        ' trailing zeros.
        If File.Length > TailleBase_dt03 Then Stream_dt03.Seek(12 + Parametres_2013.Chants_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt03.Write(BitConverter.GetBytes(File.Length), 0, 4)
        ' Closed right after the write, so each save reopens dt03 from Path_dt03.
        Stream_dt03.Close()

    End Sub

#End Region

End Class

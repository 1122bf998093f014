' Handles the data for the editor's "OF + Kitserver" mode across three steps, with all state
' shared through the buffers in Parametres_2013. Choose_Kitserver_Files first fills the working
' *_dt04 and *_dt03 buffers: the base data stays when Version_DLC_OF is "0.00", and the Extra_DLC
' dt0f buffers replace it for any other version, with callnames picked by Callnames_Country.
' Load_Kitserver_Files then reads each buffer that is set into its editor form and enables or
' disables the matching toolbar control, so it must run after the choice is made. The save handler
' writes the option file through an external decrypt/encrypt tool. Save_Kitserver_Files then
' compresses each buffer and writes it to the base or DLC path, again chosen by Version_DLC_OF.
Imports System
Imports System.Data.OleDb
Imports System.IO

Imports PESInfo.Lib
Imports PESInfo.FileFormat
Imports PESLib
Imports PESLib.Lib
Imports PESLib.FileFormat
Imports PESLib.Misc
Imports PESLib.Player
Imports PROEVOEditeur2013.Lib


Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' Wait form shown around the whole save sequence in SaveFilesToolStripMenuItem_Click. It is
    ''' closed before the confirmation message box appears.
    ''' </summary>
    Private SplashScreenManager2 As DevExpress.XtraSplashScreen.SplashScreenManager

    '  #############################################################
    '  #############################################################
    '  ###################    Load All Data   ######################             
    '  #############################################################
    '  #############################################################


    ''' <summary>
    ''' Puts the data set that Version_DLC_OF names in the working buffers, before they are read:
    ''' "0.00" keeps the base files, any other version puts the DLC (dt0f) files in their place.
    ''' </summary>
    Private Sub Choose_Kitserver_Files()

        ' ##########################    2012 OF Files 

        Select Case Version_DLC_OF

            ' Version_DLC_OF is compared as an exact string, so only "0.00" keeps the base
            ' buffers. Any other value, such as "1.00", takes Case Else and switches to the DLC
            ' buffers. In this branch each buffer is assigned to itself, so it keeps what it
            ' already held. Players_DB_dt04_Unz is not touched in this branch.
            Case "0.00"

                ' ######### DT04 File 

                Parametres_2013.CL_Kits_DB_dt04_Unz = Parametres_2013.CL_Kits_DB_dt04_Unz
                Parametres_2013.Balls_dt04_Unz = Parametres_2013.Balls_dt04_Unz
                Parametres_2013.Nationalities_DB_dt04_Unz = Parametres_2013.Nationalities_DB_dt04_Unz
                Parametres_2013.Nationalities_Groups_DB_dt04_Unz = Parametres_2013.Nationalities_Groups_DB_dt04_Unz
                Parametres_2013.Boots_dt04_Unz = Parametres_2013.Boots_dt04_Unz
                Parametres_2013.Formations_DB_dt04_Unz = Parametres_2013.Formations_DB_dt04_Unz
                Parametres_2013.Teams_Names_DB_dt04_Unz = Parametres_2013.Teams_Names_DB_dt04_Unz
                Parametres_2013.Rosters_DB_dt04_Unz = Parametres_2013.Rosters_DB_dt04_Unz
                Parametres_2013.Teams_DB_dt04_Unz = Parametres_2013.Teams_DB_dt04_Unz
                Parametres_2013.Leagues_DB_dt04_Unz = Parametres_2013.Leagues_DB_dt04_Unz
                Parametres_2013.Flags_128_dt04 = Parametres_2013.Flags_128_dt04
                Parametres_2013.Kits_DB_dt04_Unz = Parametres_2013.Kits_DB_dt04_Unz

                ' ######### DT03 File 

                Parametres_2013.Chants_dt03_Unz = Parametres_2013.Chants_dt03_Unz
                ' The callnames stay on the base dt03 buffer whatever Callnames_Country holds; the
                ' country only matters in the DLC branch.
                Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Callnames_dt03_Unz

            ' Every working buffer that has a DLC counterpart is pointed at the Extra_DLC dt0f
            ' buffer. The readers and savers further down only look at the dt04/dt03 names, so
            ' after this step they work on DLC data without knowing it.
            Case Else

                ' ######### DT04 File (DLC) 

                ' The players: OF + Kitserver mode reads them from the option file instead.
                Parametres_2013.Players_DB_dt04_Unz = Parametres_2013.Extra_DLC_Players_DB_dt0f_Unz
                ' Only this branch sets Players_DB_dt04_Unz; the base branch leaves the players
                ' buffer as it was.
                Parametres_2013.CL_Kits_DB_dt04_Unz = Parametres_2013.Extra_DLC_CL_Kits_DB_dt0f_Unz
                Parametres_2013.Balls_dt04_Unz = Parametres_2013.Extra_DLC_Balls_dt0f_Unz
                ' Nationalities and their groups keep the base buffers in both branches; no DLC
                ' buffer is used for them. Save_Kitserver_Files matches this by writing them to
                ' the base paths in both modes.
                Parametres_2013.Nationalities_DB_dt04_Unz = Parametres_2013.Nationalities_DB_dt04_Unz
                Parametres_2013.Nationalities_Groups_DB_dt04_Unz = Parametres_2013.Nationalities_Groups_DB_dt04_Unz
                Parametres_2013.Boots_dt04_Unz = Parametres_2013.Extra_DLC_Boots_dt0f_Unz
                Parametres_2013.Formations_DB_dt04_Unz = Parametres_2013.Extra_DLC_Formations_DB_dt0f_Unz
                Parametres_2013.Teams_Names_DB_dt04_Unz = Parametres_2013.Extra_DLC_Teams_Names_DB_dt0f_Unz
                Parametres_2013.Rosters_DB_dt04_Unz = Parametres_2013.Extra_DLC_Rosters_DB_dt0f_Unz
                Parametres_2013.Teams_DB_dt04_Unz = Parametres_2013.Extra_DLC_Teams_DB_dt0f_Unz
                Parametres_2013.Leagues_DB_dt04_Unz = Parametres_2013.Extra_DLC_Leagues_DB_dt0f_Unz
                Parametres_2013.Flags_128_dt04 = Parametres_2013.Extra_DLC_Flags_128_dt0f
                Parametres_2013.Kits_DB_dt04_Unz = Parametres_2013.Extra_DLC_Kits_DB_dt0f_Unz
                ' Chants sit under the DT04 heading here, but they replace the dt03 chants buffer
                ' with the DLC one.
                Parametres_2013.Chants_dt03_Unz = Parametres_2013.Extra_DLC_Chants_dt0f_Unz

                ' ######### DT03 File (DLC) 

                Select Case Callnames_Country
                    ' Exact string match on Callnames_Country. For "French", for example, the FRE
                    ' DLC buffer is used. A value not listed here leaves Callnames_dt03_Unz
                    ' holding whatever it had before this call.
                    Case "Brasilian"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_BRA_dt0f_Unz
                    Case "English"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_ENG_dt0f_Unz
                    Case "French"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_FRE_dt0f_Unz
                    Case "German"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_GER_dt0f_Unz
                    Case "Greek"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_GRE_dt0f_Unz
                    Case "Italian"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_ITA_dt0f_Unz
                    Case "Japanese"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_JAP_dt0f_Unz
                    Case "Mexican"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_MEX_dt0f_Unz
                    Case "Portuguese"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_POR_dt0f_Unz
                    Case "Spanish"
                        Parametres_2013.Callnames_dt03_Unz = Parametres_2013.Extra_DLC_Callnames_DB_SPA_dt0f_Unz
                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Reads the files that Choose_Kitserver_Files put in place; the editor of a file not found is
    ''' turned off.
    ''' </summary>
    Private Sub Load_Kitserver_Files()

        ' ##########################

        '  ##################### BOOTS #####################

        If Parametres_2013.Boots_dt04_Unz Is Nothing Then

            ' A buffer that is Nothing disables the Boots button, so the user cannot open that
            ' editor with no data behind it.
            ToolStripButtonBoots.Enabled = False

        Else

            ToolStripButtonBoots.Enabled = True
            ' Called only when the Boots buffer is set. After Choose_Kitserver_Files that buffer
            ' can hold either base or DLC data.
            Boots_2013_Form.Lire_Boots_DB()

            MyLog.Write("Read Boots [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### BALLS #####################

        If Parametres_2013.Balls_dt04_Unz Is Nothing Then

            ToolStripButtonBalls.Enabled = False

        Else

            ToolStripButtonBalls.Enabled = True
            Balls_2013_Form.Lire_Balls_DB()

            MyLog.Write("Read Balls [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### Countries #####################

        If Parametres_2013.Nationalities_DB_dt04_Unz Is Nothing And Parametres_2013.Nationalities_Groups_DB_dt04_Unz Is Nothing Then

            ' The button is disabled only when both buffers are Nothing. If either one is set, it
            ' is enabled and both readers below run.
            ToolStripButton_Countries.Enabled = False

        Else

            ToolStripButton_Countries.Enabled = True
            Countries_2013_Form.Lire_Nationalite_DB()
            Countries_2013_Form.Lire_Nationalities_Groups_DB()

            MyLog.Write("Read Countries [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### Teams_DB_Datas #####################

        If Parametres_2013.Teams_DB_dt04_Unz Is Nothing Then

            ' For teams, the Add Teams Manager menu item on the teams form is toggled rather than
            ' a main toolbar button.
            Teams_2013_Form.AddTeamsManagerToolStripMenuItem.Enabled = False

        Else

            Teams_2013_Form.AddTeamsManagerToolStripMenuItem.Enabled = True
            ' Load_Teams_DB_Datas runs before the manager and banner readers of the teams form, in
            ' that order.
            Teams_DB_Datas_2013.Load_Teams_DB_Datas()
            Teams_2013_Form.Lire_DB_Teams_Manager()
            Teams_2013_Form.Lire_DB_Teams_Banners()

            MyLog.Write("Read Teams DB [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### Logos_2013 128x128 #####################

        If Parametres_2013.Flags_128_dt04 Is Nothing Then

            ' Do nothing !

        Else

            ' The 128x128 logos are loaded first, then the logo table of the Add Teams Manager is
            ' refreshed from them. No control is disabled when the flags buffer is missing.
            Expand_Logos.Load_Logos128_Data_From_DB()
            Add_Teams_Manager_2013.Update_Table_Logos_2013()

            MyLog.Write("Read Logos 128x128 [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### Leagues structure ############

        If Parametres_2013.Leagues_DB_dt04_Unz Is Nothing Then

            ' For leagues the whole Leagues DB panel is disabled, rather than a single button.
            Leagues_2013_Form.Panel_Leagues_DB.Enabled = False

        Else

            Leagues_2013_Form.Panel_Leagues_DB.Enabled = True
            Leagues_2013_Form.Lire_Leagues_Data_DB()

            MyLog.Write("Read Leagues Structure from DB [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### Chants ############

        If Parametres_2013.Chants_dt03_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Chants, callnames, CL kits and locked players have no control to toggle; when their
            ' buffer is Nothing the reader is simply skipped.
            Teams_2013_Form.Lire_Teams_Chants_DB()

            MyLog.Write("Read Teams Chants [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### Callnames #####################

        If Parametres_2013.Callnames_dt03_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Callnames are read from whichever country buffer Choose_Kitserver_Files left in
            ' Callnames_dt03_Unz.
            Players_2013_Form.Lire_Callnames_DB()

            MyLog.Write("Read Callnames [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### CL Kits #####################

        If Parametres_2013.CL_Kits_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            Teams_2013_Form.Lire_CL_Kits_DB()

            MyLog.Write("Read CL Kits [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### Locked Players #####################

        If Parametres_2013.Extra_DLC_Locked_Players_DB_dt0f_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' The check reads the Extra_DLC locked-players buffer directly, because
            ' Choose_Kitserver_Files does not remap it. So this reader runs whenever that buffer
            ' is set, in either mode.
            Add_Players_Manager_2013.Load_Locked_Players_Data()

            MyLog.Write("Read Locked Players [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

        End If

        '  ##################### Teams Banners #####################

        If Parametres_2013.Banners_bin_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Banners come from Banners_bin_Unz, which is not remapped by version, and this step
            ' writes no log line.
            Teams_2013_Form.Lire_Banners_Preview()

        End If

    End Sub

    '            ##################################################################
    '            ##################################################################
    '            ##################################################################
    '            ##################################################################
    '            ####################                             ###################
    '            ####################                             ###################
    '            ####################         SAVE DATAS          ###################
    '            ####################                             ###################
    '            ####################        SAVE FILES           ###################
    '            ####################                             ###################
    '            ####################        ** ALL **            ###################
    '            ####################                             ###################
    '            ##################################################################
    '            ##################################################################
    '            ##################################################################
    '            ##################################################################

    Private Sub SaveFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveFilesToolStripMenuItem.Click

        ' Shows the wait form before any saving starts; it stays up through the external tool runs
        ' and the kitserver writes.
        SplashScreenManager2.ShowWaitForm()

        ' The option-file save routines all run before src is copied below, so the snapshot is
        ' taken after all of them have finished.
        Save_Rosters_Numbers_OF()
        Save_Players_OF()
        Save_Teamname_OF()
        Save_kits_OF()
        Save_Formations_OF()
        Stadiums_2013_Form.Save_Stadiums_OF()
        Save_Leagues_OF()
        Save_Leagues_Structure_OF()

        ' ##########################  Encrypt / Decrypt OF Files 

        Dim OF_File_Ref() As Byte = New Byte(src.Length - 1) {}
        ' Clone gives a separate copy of src, which replaces the array allocated on the line
        ' above.
        OF_File_Ref = CType(src.Clone, Byte())

        ' decrypt.exe is expected in the application's startup folder and is used for both the
        ' decrypt and the encrypt runs.
        Dim path_decrypt As String = System.Windows.Forms.Application.StartupPath & "\"

        Dim dec As New Process
        ' The argument is quote, "/decrypt: ", the option file path, quote, so the switch and the
        ' path go to the tool as one quoted string.
        dec.StartInfo.Arguments = """" & "/decrypt: " & Parametres_Generaux.Path_OF & """"
        dec.StartInfo.FileName = path_decrypt & "decrypt.exe"
        dec.Start()
        ' WaitForExit blocks here until the tool ends, so the file is not overwritten while the
        ' tool is still working on it.
        dec.WaitForExit()
        dec.Dispose()

        ' Overwrites the option file on disk (append is False) with the snapshot, between the
        ' decrypt run and the encrypt run.
        My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_OF, OF_File_Ref, False)


        ' The same tool is run with /encrypt on the file just written, again waiting for it to
        ' exit before continuing.
        Dim enc As New Process
        enc.StartInfo.Arguments = """" & "/encrypt: " & Parametres_Generaux.Path_OF & """"
        enc.StartInfo.FileName = path_decrypt & "decrypt.exe"
        enc.Start()
        enc.WaitForExit()
        enc.Dispose()

        ' ##########################  Encrypt / Decrypt OF Files 

        MyLog.Write("Option File Encrypted", cLog.LEVEL._NORMAL)

        ' ##########################

        Save_Kitserver_Files()

        ' ###########################

        SplashScreenManager2.CloseWaitForm()

        ' Shown after the wait form is closed, once both the option file and all kitserver files
        ' have been written.
        MessageBox.Show("Option File and Kitserver Files Save !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

        MyLog.Write("Option File and Kitserver Files Save", cLog.LEVEL._NORMAL)

    End Sub

    ''' <summary>
    ''' Each section follows the same pattern. It is skipped when its buffer is Nothing. Otherwise
    ''' any matching Save_* routine runs first, then the buffer is Zlib-compressed and written with
    ''' append False, replacing the file. The base path is used when Version_DLC_OF is "0.00" and
    ''' the Extra_DLC path otherwise, mirroring Choose_Kitserver_Files.
    ''' </summary>
    Private Sub Save_Kitserver_Files()

        ' ###################### BOOTS

        If Parametres_2013.Boots_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Save_Boots_DB runs before the buffer is compressed, so the compress step reads the
            ' buffer after that routine has finished.
            Save_Boots_DB()

            ' ########

            Select Case Version_DLC_OF

                Case "0.00"

                    ' A new Zlib instance is created for each write; Compress gets the
                    ' uncompressed working buffer.
                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Boots_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Boots_dt04_Unz), False)
                    MyLog.Write("Boots File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Boots_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Boots_dt04_Unz), False)
                    MyLog.Write("DLC Boots File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### BALLS

        If Parametres_2013.Balls_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' The balls saver lives on the balls form, unlike the boots saver, which is called
            ' directly.
            Balls_2013_Form.Save_Balls_DB()

            ' ########

            Select Case Version_DLC_OF

                Case "0.00"

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Balls_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Balls_dt04_Unz), False)
                    MyLog.Write("Balls File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Balls_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Balls_dt04_Unz), False)
                    MyLog.Write("DLC Balls File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Nationalities

        If Parametres_2013.Nationalities_DB_dt04_Unz Is Nothing And Parametres_2013.Nationalities_Groups_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Both savers and both writes run when either countries buffer is set, matching the
            ' combined check used when loading.
            Save_Nationalities_DB()
            Save_Nationalities_Groups_Data_DB()

            ' ########

            Select Case Version_DLC_OF

                Case "0.00"

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Nationalities_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Nationalities_DB_dt04_Unz), False)
                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Nationalities_Groups_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Nationalities_Groups_DB_dt04_Unz), False)
                    MyLog.Write("Countries File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    ' The DLC branch writes to the same base countries paths as the "0.00" branch,
                    ' because Choose_Kitserver_Files never moves the countries buffers to DLC
                    ' data.
                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Nationalities_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Nationalities_DB_dt04_Unz), False)
                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Nationalities_Groups_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Nationalities_Groups_DB_dt04_Unz), False)
                    MyLog.Write("Countries File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Teams_DB_Datas

        If Parametres_2013.Teams_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Teams data is saved through Save_Teams_DB_Datas_In_Database before the teams buffer
            ' is compressed.
            Save_Teams_DB_Datas_In_Database()

            ' ########

            Select Case Version_DLC_OF

                Case "0.00"

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Teams_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Teams_DB_dt04_Unz), False)
                    MyLog.Write("Teams DB File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Teams_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Teams_DB_dt04_Unz), False)
                    MyLog.Write("DLC Teams DB File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Logos 2013 128x128

        If Parametres_2013.Flags_128_dt04 Is Nothing Then

            ' Do nothing !

        Else

            Save_Logos128_Data_From_DB()

            ' ########

            Select Case Version_DLC_OF

                Case "0.00"

                    ' The 128x128 flags buffer is written as it stands, without Zlib, unlike the
                    ' other buffers in this method.
                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Flags_128_File, Parametres_2013.Flags_128_dt04, False)
                    MyLog.Write("Logos 128x128 File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Flags_128_File, Parametres_2013.Flags_128_dt04, False)
                    MyLog.Write("DLC Logos 128x128 File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Leagues structure

        If Parametres_2013.Leagues_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Save_Leagues_Data_DB runs before the leagues buffer is compressed and written.
            Save_Leagues_Data_DB()

            ' ########

            Select Case Version_DLC_OF

                Case "0.00"

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Leagues_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Leagues_DB_dt04_Unz), False)
                    MyLog.Write("Leagues Structures File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Leagues_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Leagues_DB_dt04_Unz), False)
                    MyLog.Write("DLC Leagues Structures File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Chants

        If Parametres_2013.Chants_dt03_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Save_Chants_DB runs before the chants buffer is compressed and written.
            Save_Chants_DB()

            ' ########

            Select Case Version_DLC_OF

                Case "0.00"

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Chants_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Chants_dt03_Unz), False)
                    MyLog.Write("Teams Chants File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Chants_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Chants_dt03_Unz), False)
                    MyLog.Write("DLC Teams Chants File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### CL Kits V1

        If Parametres_2013.CL_Kits_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Save_CL_Kits_DB runs before the CL kits buffer is compressed and written.
            Save_CL_Kits_DB()

            ' ###########

            Select Case Version_DLC_OF

                Case "0.00"

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_CL_Kits_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.CL_Kits_DB_dt04_Unz), False)
                    MyLog.Write("CL Kits File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_CL_Kits_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.CL_Kits_DB_dt04_Unz), False)
                    MyLog.Write("DLC CL Kits File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Locked Players

        If Parametres_2013.Extra_DLC_Locked_Players_DB_dt0f_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Save_Locked_Players_DB runs in both modes, but only the DLC branch writes a file.
            Save_Locked_Players_DB()

            ' ###########

            Select Case Version_DLC_OF

                ' Empty case: with the base data set nothing is written for locked players.
                Case "0.00"

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Locked_Players_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Extra_DLC_Locked_Players_DB_dt0f_Unz), False)
                    MyLog.Write("DLC Locked Players File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Formations 

        If Parametres_2013.Formations_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            ' Formations, team names, rosters and kits have no Save_* call in this method; their
            ' buffers are compressed and written as they stand after the option-file routines have
            ' run.
            Select Case Version_DLC_OF

                Case "0.00"

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Formations_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Formations_DB_dt04_Unz), False)
                    MyLog.Write("Formations File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Formations_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Formations_DB_dt04_Unz), False)
                    MyLog.Write("DLC Formations File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Teams Names (Alts)

        If Parametres_2013.Teams_Names_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            Select Case Version_DLC_OF

                Case "0.00"

                    ' The team names buffer goes to Path_TeamsNames_Data_DB in base mode and to
                    ' the DLC team names path otherwise.
                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_TeamsNames_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Teams_Names_DB_dt04_Unz), False)
                    MyLog.Write("Teams Names File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_TeamsNames_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Teams_Names_DB_dt04_Unz), False)
                    MyLog.Write("DLC Teams Names File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Rosters & Numbers

        If Parametres_2013.Rosters_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            Select Case Version_DLC_OF

                Case "0.00"

                    ' The rosters and numbers buffer is written the same way, to the base or DLC
                    ' rosters path by version.
                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Rosters_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Rosters_DB_dt04_Unz), False)
                    MyLog.Write("Rosters ans Numbers File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Rosters_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Rosters_DB_dt04_Unz), False)
                    MyLog.Write("DLC Rosters ans Numbers File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### Kits

        If Parametres_2013.Kits_DB_dt04_Unz Is Nothing Then

            ' Do nothing !

        Else

            Select Case Version_DLC_OF

                Case "0.00"

                    ' The kits buffer is written to the base or DLC kits path by version.
                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Kits_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Kits_DB_dt04_Unz), False)
                    MyLog.Write("Kits File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

                Case Else

                    My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Extra_DLC_Kits_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Kits_DB_dt04_Unz), False)
                    MyLog.Write("DLC Kits File Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)

            End Select

        End If

        ' ###################### LEAGUES  FLAGS
        If IO.File.Exists(Parametres_Generaux.Path_PES_EXE) AndAlso Parametres_2013.Leagues_Flags_EXE IsNot Nothing Then
            ' League flags do not depend on Version_DLC_OF. They are saved only when the game
            ' executable exists at Path_PES_EXE and Leagues_Flags_EXE holds data.
            Leagues_2013_Form.Save_Leagues_Flags()
            MyLog.Write("Leagues Flags Relink Save [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)
        End If

    End Sub


End Class

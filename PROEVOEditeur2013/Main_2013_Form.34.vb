Imports System.IO

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Start"

    ''' <summary>
    ''' Runs before the window shows. Without PEES.ini or a profile the defaults of
    ''' Parametres_Generaux stay in force and nothing is loaded.
    ''' </summary>
    Private Sub Main_2013_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Main_Form = Me
        MyLog = New cLog()
        ' The font of the transfers player lists; another family stands in where Calibri is missing.
        Calibri_FF = New Font("Calibri", 9).FontFamily

        ' Without PEES.ini the defaults of Parametres_Generaux stay in force.
        If File.Exists(File_PEES_INI) Then Load_Parametres()

        If Directory.Exists(Path_Profils_Folder) Then
            For Each Fichier As String In My.Computer.FileSystem.GetFiles(Path_Profils_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*.ini")
                ToolStripComboBox_Profiles.Items.Add(Path.GetFileNameWithoutExtension(Fichier))
            Next
        End If

        ' Selecting the profile loads it; one missing from the list is loaded by name, which reports it.
        If Load_Profile Then
            ToolStripComboBox_Profiles.SelectedItem = Selected_Profil_Name
            If ToolStripComboBox_Profiles.SelectedItem Is Nothing Then Load_Profil(Selected_Profil_Name)
        End If

        If Language_Editor = "French" Then
            french()
        End If

        LireIDTeams(Table_ID_Teams_2013, Path_ID_Teams_cfg)
        Charger_Skills_2013()
        Charger_Abilities_2013()
        Charger_Positions_2013()

        ' The loads of the database and Kitserver modes, and the tools that work on a file the user
        ' picks, need nothing loaded before them.
        For Each Item As ToolStripMenuItem In {Database_Mode_ToolStripMenuItem, BaseGameToolStripMenuItem1, DLC100AndAfterToolStripMenuItem, DecryptFileToolStripMenuItem, EncryptFileToolStripMenuItem, ChecksumUtilityToolStripMenuItem, FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem}
            Item.Enabled = True
        Next
        ToolStripButton_IMG_Explorer.Enabled = True

        If Check_Updates Then
            auto_check_update()
        End If

        If AutoLoad_OF Then
            OptionFileKitserverFilesToolStripMenuItem_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' The profile picked in the status strip becomes the selected profile and is loaded, as the
    ''' Options' Load button does. Clearing the list leaves no item and loads nothing.
    ''' </summary>
    Private Sub ToolStripComboBox_Profiles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ToolStripComboBox_Profiles.SelectedIndexChanged
        If ToolStripComboBox_Profiles.SelectedItem Is Nothing Then Exit Sub
        Selected_Profil_Name = ToolStripComboBox_Profiles.SelectedItem
        Load_Profil(Selected_Profil_Name)
    End Sub

#End Region

#Region "Editors"

    Private Sub ToolStripButton_Countries_Click(sender As Object, e As EventArgs) Handles ToolStripButton_Countries.Click
        Me.CheckMdiChildren(New Countries_2013_Form)
    End Sub

    Private Sub ToolStripButton_Leagues_Click(sender As Object, e As EventArgs) Handles ToolStripButton_Leagues.Click
        Me.CheckMdiChildren(New Leagues_2013_Form)
    End Sub

    Private Sub ToolStripButton_Teams_Click(sender As Object, e As EventArgs) Handles ToolStripButton_Teams.Click
        Me.CheckMdiChildren(New Teams_2013_Form)
    End Sub

    Private Sub ToolStripButton_Players_Click(sender As Object, e As EventArgs) Handles ToolStripButton_Players.Click
        Me.CheckMdiChildren(New Players_2013_Form)
    End Sub

    Private Sub ToolStripButtonTransfert_Click(sender As Object, e As EventArgs) Handles ToolStripButtonTransfert.Click
        Me.CheckMdiChildren(New Transfers_2013_Form)
    End Sub

    Private Sub ToolStripButtonStades_Click(sender As Object, e As EventArgs) Handles ToolStripButtonStades.Click
        Me.CheckMdiChildren(New Stadiums_2013_Form)
    End Sub

    Private Sub ToolStripButtonBalls_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBalls.Click
        Me.CheckMdiChildren(New Balls_2013_Form)
    End Sub

    Private Sub ToolStripButtonBoots_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBoots.Click
        Me.CheckMdiChildren(New Boots_2013_Form)
    End Sub

    Private Sub ToolStripButtonGlobalEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonGlobalEdit.Click
        Me.CheckMdiChildren(New Global_Editing_2013_Form)
    End Sub

    Private Sub ToolStripButtonKitserver_Click(sender As Object, e As EventArgs) Handles ToolStripButtonKitserver.Click
        Me.CheckMdiChildren(New Kitserver_2013_Form)
    End Sub

    Private Sub ToolStripButton_FIFA_Click(sender As Object, e As EventArgs) Handles ToolStripButton_FIFA.Click
        Me.CheckMdiChildren(New FIFAtoPES)
    End Sub

    Private Sub ToolStripButton_PES_DB_Click(sender As Object, e As EventArgs) Handles ToolStripButton_PES_DB.Click
        Me.CheckMdiChildren(New PES_DB_2013_Form)
    End Sub

#End Region

#Region "Menus"

    Private Sub FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem.Click
        Scan_Faces.ShowDialog()
    End Sub

    Private Sub PatchMakerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PatchMakerToolStripMenuItem.Click
        MessageBox.Show("Not implemented yet !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show(Me.Text & vbCrLf & "Version : " & Editor_Version & Suffix_Version & vbCrLf & Editor_Copyright, "About P.E.E.S.", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Nothing in the program calls BackgroundWorker2.RunWorkerAsync, so there is no work for it.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
    End Sub

#End Region

End Class

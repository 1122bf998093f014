' Loads a Master League save file chosen in a dialog, accepts it only at exactly 3740872 bytes,
' and keeps its bytes in srcML and its path in PathSaveML. ChargerML copies two fixed-offset
' blocks out of srcML, gives them to tLM, kits09LM and t09LM, and fills the form's controls from
' their values. Saving puts the form values back into tLM, copies the kit block back into srcML,
' overwrites the opened file and then runs make_crc on it. A file must therefore be opened before
' saving, because saving relies on srcML, kitsLM and PathSaveML being set.
Imports PROEVOEditeur2013.Parametres_Generaux
Imports System.IO
Imports Microsoft.Office.Interop
Imports FreeImageAPI
Imports System.ComponentModel
Partial Public Class ML_Editor
    Inherits System.Windows.Forms.Form

#Region "chargement de l'editeur ML"
    ''' <summary>
    ''' Runs before any file is opened, so the Editeur form's team IDs and chants are read in first.
    ''' </summary>
    Private Sub ML_Editor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "PEES | Master League Editor " & ML_Editor_Version
        My.Forms.Editeur.LireIDTeams()
        My.Forms.Editeur.LireChants()
    End Sub
#End Region

#Region "Fonctions pour gérer l'ouverture, le chargement et la sauvegarde du fichier ML"
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KONAMI\Pro Evolution Soccer 2009\save"
        OpenFileDialog1.Title = "Open a PES 2009 Master League Save File"
        OpenFileDialog1.FileName = "PES2009_ML01.bin"
        OpenFileDialog1.Filter = "PES2009_MLxx.bin (*.bin)|*.bin|Tous les fichiers (*.*)|*.*"

        ' Reopens the dialog after each rejected file until a file of the right size is picked or
        ' the user cancels; Cancel returns without loading anything.
        While True
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
            srcML = IO.File.ReadAllBytes(OpenFileDialog1.FileName)

            ' The length goes through a String and back for the comparison, so only an exact count
            ' of 3740872 bytes passes; for example, a file of 3740873 bytes shows both messages
            ' and the dialog opens again.
            Dim shouldL As String = srcML.Length
            If shouldL = 3740872 Then
                Exit While
            Else
                MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open [PC] PES2009_MLxx.bin")
                MsgBox("The file should have : " & "3740872" & " octets")
            End If
        End While

        ToolStripStatusLabel1.Text = OpenFileDialog1.FileName
        ' Saving writes back to this path, so a save overwrites the file that was opened.
        PathSaveML = OpenFileDialog1.FileName
        ' ChargerML reads the file from disk again rather than reusing the bytes just read.
        ChargerML(OpenFileDialog1.FileName)

    End Sub

    ''' <summary>
    ''' The controls' values go into tLM before the array is written, so the changes are made before
    ''' the write.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click
        tLM.Money = NUDMLMoney.Value
        tLM.TeamName1 = TextBoxMLTeamName.Text
        tLM.TeamAbrev = TextBoxMLTeamAbrev.Text

        ' Puts the 328-byte kit block back at the same offset, 3539348, that ChargerML read it
        ' from.
        Buffer.BlockCopy(kitsLM, 0, srcML, 3539348, 328)
        My.Computer.FileSystem.WriteAllBytes(PathSaveML, srcML, False)

        ' make_crc receives only the path, so it works on the file written just above and must
        ' come after that write.
        ModuleBase.make_crc(PathSaveML)
        MessageBox.Show("File Saved !")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does the same as the Open menu item: the same dialog settings, size check and load.
    ''' </summary>
    Private Sub ToolStripBtnOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripBtnOpen.Click
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KONAMI\Pro Evolution Soccer 2009\save"
        OpenFileDialog1.Title = "Open a PES 2009 Master League Save File"
        OpenFileDialog1.FileName = "PES2009_ML01.bin"
        OpenFileDialog1.Filter = "PES2009_MLxx.bin (*.bin)|*.bin|Tous les fichiers (*.*)|*.*"

        While True
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
            srcML = IO.File.ReadAllBytes(OpenFileDialog1.FileName)

            Dim shouldL As String = srcML.Length
            If shouldL = 3740872 Then
                Exit While
            Else
                MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open [PC] PES2009_MLxx.bin")
                MsgBox("The file should have : " & "3740872" & " octets")
            End If
        End While
        ToolStripStatusLabel1.Text = OpenFileDialog1.FileName
        PathSaveML = OpenFileDialog1.FileName
        ChargerML(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Does the same as the Save menu item, in the same order.
    ''' </summary>
    Private Sub ToolStripBtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripBtnSave.Click

        tLM.Money = NUDMLMoney.Value
        tLM.TeamName1 = TextBoxMLTeamName.Text
        tLM.TeamAbrev = TextBoxMLTeamAbrev.Text

        System.Buffer.BlockCopy(kitsLM, 0, srcML, 3539348, 328)
        My.Computer.FileSystem.WriteAllBytes(PathSaveML, srcML, False)

        ModuleBase.make_crc(PathSaveML)
        MessageBox.Show("File Saved !")
    End Sub

    ''' <summary>
    ''' Slices the kit and team blocks out of the file and fills every ML control from tLM, kits09LM
    ''' and t09LM.
    ''' </summary>
    Private Sub ChargerML(ByVal filename As String)

        srcML = IO.File.ReadAllBytes(filename)

        tLM.DataLM = srcML

        ' VB array bounds are inclusive, so New Byte(327) holds 328 bytes, matching the count
        ' copied below; in the same way, Byte(155) holds 156.
        kitsLM = New Byte(327) {}

        Buffer.BlockCopy(srcML, 3539348, kitsLM, 0, 328)

        kits09LM.KitsDataLM = kitsLM

        teamLM = New Byte(155) {}
        Buffer.BlockCopy(srcML, 3566724, teamLM, 0, 156)

        t09LM.teamDataLM = teamLM

        ' These values come from tLM, which was given the whole file array above.
        TextBoxMLName.Text = tLM.ML_Name
        TextBoxML_Week.Text = tLM.ML_Week

        TextBoxML_Season.Text = tLM.ML_Season
        TextBoxML_League.Text = tLM.ML_League

        TextBox188.Text = t09LM.IDTeam

        NUDMLMoney.Value = tLM.Money
        TextBoxMLTeamName.Text = tLM.TeamName1
        TextBoxMLTeamAbrev.Text = tLM.TeamAbrev
        ' SelectedIndex setters throw when a value is outside the list's range, and outside the
        ' Try below nothing catches that, so the load would stop part way.
        ComboBoxStadeML.SelectedIndex = tLM.MLStadium

        ComboBoxChantsML.SelectedIndex = tLM.MLChants

        ' The MLLogos value is used as the key in the LOGOS section of Logos.ini next to the
        ' executable, and the returned value becomes the logo list index. If the lookup or the
        ' index fails, the default flag images are shown and the selection stays unchanged.
        Dim idlogoml As Integer = tLM.MLLogos
        Dim id As Integer

        Try
            id = LireINI("LOGOS", idlogoml, Application.StartupPath & "\Logos.ini")
            ComboBoxLogoML.SelectedIndex = id
        Catch ex As Exception
            PictureBoxLogo128ML.Image = My.Resources.flag128
            PictureBoxLogo64ML.Image = My.Resources.flag64
        End Try

        ' The Activ value chooses which control group shows the location. 0 fills the cv06 group,
        ' 1 fills the cv0f group, and 255 marks both as N/A. Any other value matches no case and
        ' leaves the earlier contents in place.
        Select Case kits09LM.ActivGKHome
            Case 0

                ComboBoxGKH_cv06.SelectedIndex = kits09LM.GKHomeLocation
                ' Each location step adds 4. For example, location 3 gives 3*4+2271=2283 and
                ' 3*4+3295=3307.
                TextBox226.Text = kits09LM.GKHomeLocation * 4 + 2271
                TextBox225.Text = kits09LM.GKHomeLocation * 4 + 3295

                ComboBoxGKH_cv0f.Text = "N/A"
                TextBox224.Text = "---"
                TextBox223.Text = "---"


            Case 1

                ComboBoxGKH_cv06.Text = "N/A"
                TextBox226.Text = "---"
                TextBox225.Text = "---"

                ComboBoxGKH_cv0f.SelectedIndex = kits09LM.GKHomeLocation
                ' For the second group the bases are 134 and 646, with the same stride of 4;
                ' location 3 gives 146 and 658.
                TextBox224.Text = kits09LM.GKHomeLocation * 4 + 134
                TextBox223.Text = kits09LM.GKHomeLocation * 4 + 646

            Case 255

                ComboBoxGKH_cv06.Text = "N/A"
                TextBox226.Text = "---"
                TextBox225.Text = "---"
                ComboBoxGKH_cv0f.Text = "N/A"
                TextBox224.Text = "---"
                TextBox223.Text = "---"

        End Select

        ' These values are used directly as list indexes, with no range check.
        ComboBox98.SelectedIndex = kits09LM.GKHome3DModel
        ComboBox97.SelectedIndex = kits09LM.GKHomeCollar
        ComboBox96.SelectedIndex = kits09LM.GKHomeFlag
        ComboBox95.SelectedIndex = kits09LM.GKHomeBackNameLoc
        ComboBox94.SelectedIndex = kits09LM.GKHomeNameShape
        ComboBox93.SelectedIndex = kits09LM.GKHomeShortNumLoc
        ComboBox92.SelectedIndex = kits09LM.GKHomeFrontNumLoc

        ' The Editeur form's AfficherColor draws the stored colour into the given picture box.
        My.Forms.Editeur.AfficherColor(kits09LM.GKHomeColor, PictureBoxGKHomeColorML)

        ' The away goalkeeper follows the same pattern, with each base one higher: 2272/3296 and
        ' 135/647.
        Select Case kits09LM.ActivGKAway
            Case 0

                ComboBox73.SelectedIndex = kits09LM.GKAwayLocation
                TextBox218.Text = kits09LM.GKAwayLocation * 4 + 2272
                TextBox217.Text = kits09LM.GKAwayLocation * 4 + 3296

                ComboBox72.Text = "N/A"
                TextBox216.Text = "---"
                TextBox215.Text = "---"

            Case 1

                ComboBox73.Text = "N/A"
                TextBox218.Text = "---"
                TextBox217.Text = "---"

                ComboBox72.SelectedIndex = kits09LM.GKAwayLocation
                TextBox216.Text = kits09LM.GKAwayLocation * 4 + 135
                TextBox215.Text = kits09LM.GKAwayLocation * 4 + 647

            Case 255

                ComboBox73.Text = "N/A"
                TextBox218.Text = "---"
                TextBox217.Text = "---"
                ComboBox72.Text = "N/A"
                TextBox216.Text = "---"
                TextBox215.Text = "---"

        End Select


        ComboBox80.SelectedIndex = kits09LM.GKAway3DModel
        ComboBox79.SelectedIndex = kits09LM.GKAwayCollar
        ComboBox78.SelectedIndex = kits09LM.GKAwayFlag
        ComboBox77.SelectedIndex = kits09LM.GKAwayBackNameLoc
        ComboBox76.SelectedIndex = kits09LM.GKAwayNameShape
        ComboBox75.SelectedIndex = kits09LM.GKAwayShortNumLoc
        ComboBox74.SelectedIndex = kits09LM.GKAwayFrontNumLoc

        My.Forms.Editeur.AfficherColor(kits09LM.GKAwayColor, PictureBoxGKAwayColorML)


        ' Player home bases are two above the goalkeeper home ones, so the four kits take adjacent
        ' values within each stride of 4.
        Select Case kits09LM.ActivPlHome
            Case 0

                ComboBoxPLH_cv06.SelectedIndex = kits09LM.PlHomeLocation

                TextBox222.Text = kits09LM.PlHomeLocation * 4 + 2273
                TextBox221.Text = kits09LM.PlHomeLocation * 4 + 3297

                ComboBoxPLH_cv0f.Text = "N/A"
                TextBox220.Text = "---"
                TextBox219.Text = "---"

            Case 1

                ComboBoxPLH_cv06.Text = "N/A"
                TextBox222.Text = "---"
                TextBox221.Text = "---"

                ComboBoxPLH_cv0f.SelectedIndex = kits09LM.PlHomeLocation
                TextBox220.Text = kits09LM.PlHomeLocation * 4 + 136
                TextBox219.Text = kits09LM.PlHomeLocation * 4 + 648


            Case 255


                ComboBoxPLH_cv06.Text = "N/A"
                TextBox222.Text = "---"
                TextBox221.Text = "---"
                ComboBoxPLH_cv0f.Text = "N/A"
                TextBox220.Text = "---"
                TextBox219.Text = "---"

        End Select

        ComboBox89.SelectedIndex = kits09LM.PlHome3DModel
        ComboBox88.SelectedIndex = kits09LM.PlHomeCollar
        ComboBox87.SelectedIndex = kits09LM.PlHomeFlag
        ComboBox86.SelectedIndex = kits09LM.PlHomeBackNameLoc
        ComboBox85.SelectedIndex = kits09LM.PlHomeNameShape
        ComboBox84.SelectedIndex = kits09LM.PlHomeShortNumLoc
        ComboBox83.SelectedIndex = kits09LM.PlHomeFrontNumLoc

        My.Forms.Editeur.AfficherColor(kits09LM.PlHomeColor, PictureBoxPlHomeColorML)

        ' Player away uses bases three above the goalkeeper home ones (2274/3298 and 137/649);
        ' location 0 therefore gives 2274 and 3298.
        Select Case kits09LM.ActivPlAway
            Case 0

                ComboBox64.SelectedIndex = kits09LM.PlAwayLocation
                TextBox214.Text = kits09LM.PlAwayLocation * 4 + 2274
                TextBox213.Text = kits09LM.PlAwayLocation * 4 + 3298

                ComboBox63.Text = "N/A"
                TextBox198.Text = "---"
                TextBox197.Text = "---"

            Case 1

                ComboBox64.Text = "N/A"
                TextBox214.Text = "---"
                TextBox213.Text = "---"

                ComboBox63.SelectedIndex = kits09LM.PlAwayLocation
                TextBox198.Text = kits09LM.PlAwayLocation * 4 + 137
                TextBox197.Text = kits09LM.PlAwayLocation * 4 + 649


            Case 255

                ComboBox64.Text = "N/A"
                TextBox214.Text = "---"
                TextBox213.Text = "---"
                ComboBox63.Text = "N/A"
                TextBox198.Text = "---"
                TextBox197.Text = "---"

        End Select

        ComboBox71.SelectedIndex = kits09LM.PlAway3DModel
        ComboBox70.SelectedIndex = kits09LM.PlAwayCollar
        ComboBox69.SelectedIndex = kits09LM.PlAwayFlag
        ComboBox68.SelectedIndex = kits09LM.PlAwayBackNameLoc
        ComboBox67.SelectedIndex = kits09LM.PlAwayNameShape
        ComboBox66.SelectedIndex = kits09LM.PlAwayShortNumLoc
        ComboBox65.SelectedIndex = kits09LM.PlAwayFrontNumLoc

        ' The last colour is drawn. The team block in t09LM is only shown through TextBox188 and
        ' is not written back by either save handler.
        My.Forms.Editeur.AfficherColor(kits09LM.PlAwayColor, PictureBoxPlAwayColorML)


    End Sub
#End Region

End Class

Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The Options dialog's jobs: a profile written by Save_Profil, listed by the dialog and read back
' by Load_Profil; preferences saved to PEES.ini and read back. Needs the test project to reference
' PROEVOEditeur2013; the settings module and the controls are Friend, hence the reflection.
Public Class OptionsTests
    Inherits KeepsProgramState

    Private ReadOnly folder As String = TempFolder() & Path.DirectorySeparatorChar

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub NewProfileWithAnOptionFile_IsSavedListedAndReadBack()
        SetSetting("Path_Profils_Folder", folder)
        CallModule("Parametres_Generaux", "Clear_Values_Profile")
        SetSetting("Path_OF", "/games/save/EDIT.bin")
        SetSetting("AutoLoad_OF", True)
        CallModule("Parametres_Generaux", "Save_Profil", "Derby")

        CallModule("Parametres_Generaux", "Clear_Values_Profile")
        Using options As New PROEVOEditeur2013.Options
            options.Charger_Listbox_Profils()
            Assert.Equal("Derby", Assert.Single(CType(Member(options, "ListBox_Profils"), ListBox).Items.Cast(Of String)()))
        End Using
        CallModule("Parametres_Generaux", "Load_Profil", "Derby")
        Assert.Equal("/games/save/EDIT.bin", Setting("Path_OF"))
        Assert.True(CBool(Setting("AutoLoad_OF")))
    End Sub

    <Fact>
    Public Sub SavePreferences_WritesPeesIni_WhichLoadParametresReadsBack()
        SetSetting("File_PEES_INI", folder & "PEES.ini")
        SetSetting("Check_Updates", True)
        SetSetting("Export_Encoding", "0")
        Using options As New PROEVOEditeur2013.Options
            CType(Member(options, "TextBoxCSVSeparator"), TextBox).Text = ","
            ' The form is not loaded, so the box starts unticked: ticking and unticking it runs its handler.
            CType(Member(options, "CheckBox_Updates"), CheckBox).Checked = True
            CType(Member(options, "CheckBox_Updates"), CheckBox).Checked = False
            CType(Member(options, "RadioButtonUTF8Export"), RadioButton).Checked = True
            options.GetType().GetMethod("Button_Save_Preferences_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(options, {Nothing, EventArgs.Empty})
        End Using
        Assert.Contains("CsvSeparator=,", File.ReadAllText(folder & "PEES.ini"))

        SetSetting("CsvSeparator", ";")
        SetSetting("Check_Updates", True)
        SetSetting("Export_Encoding", "0")
        CallModule("Parametres_Generaux", "Load_Parametres")
        Assert.Equal(",", Setting("CsvSeparator"))
        Assert.False(CBool(Setting("Check_Updates")))
        Assert.Equal("3", Setting("Export_Encoding"))
    End Sub

    ' A backup of the boots map alone, then restored over the map as it was edited since.
    <Fact>
    Public Sub BackupOfAMapFile_IsMadeAndRestored()
        Dim map As String = folder & "kitserver/GDB/Boots/map.txt"
        Directory.CreateDirectory(Path.GetDirectoryName(map))
        File.WriteAllText(map, "1,Predator")
        SetSetting("MyLog", New PROEVOEditeur2013.cLog(False))
        Using options As New PROEVOEditeur2013.Options, t = Answering(DialogResult.OK, Nothing)
            ' Shown first, as its Load clears the profile's paths; on the Backups tab.
            options.Show()
            CType(Member(options, "TabControl1"), TabControl).SelectedTab = CType(Member(options, "TabPage3"), TabPage)
            SetSetting("Path_PES", folder)
            SetSetting("Path_Kitserver", folder & "kitserver" & Path.DirectorySeparatorChar)
            SetSetting("Profil_Name", "Derby")
            Dim click = Sub(handler As String) options.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(options, {Nothing, EventArgs.Empty})
            CType(Member(options, "ComboBoxProfilesBackup"), ComboBox).Items.Add("Derby")
            CType(Member(options, "ComboBoxProfilesBackup"), ComboBox).SelectedItem = "Derby"
            CType(Member(options, "CheckBoxMapBoots"), CheckBox).Checked = True
            click("BtnCreateBackup_Click")
            File.WriteAllText(map, "")
            CType(Member(options, "ListViewBackup"), ListView).Items(0).Selected = True
            click("ListviewBackup_Click")
            CType(Member(options, "ListViewBackupContent"), ListView).Items.Cast(Of ListViewItem)().First(Function(r) r.Text = "map.txt").Checked = True
            click("BtnRestoreBackup_Click")
        End Using
        Assert.Equal("1,Predator", File.ReadAllText(map))
    End Sub

End Class

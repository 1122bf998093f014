Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The Options dialog's jobs: a profile written by Save_Profil, listed by the dialog and read back
' by Load_Profil; preferences saved to PEES.ini and read back. Needs the test project to reference
' 001_PROEVOEditeur2013; the settings module and the controls are Friend, hence the reflection.
Public Class OptionsTests
    Implements IDisposable

    Private Shared ReadOnly Settings As Type = GetType(PROEVOEditeur2013.Options).Assembly.GetType("PROEVOEditeur2013.Parametres_Generaux", True)
    Private Shared ReadOnly Kept As String() = {"Path_Profils_Folder", "File_PEES_INI", "CsvSeparator", "Check_Updates", "Export_Encoding", "Mode_Debug", "Path_OF", "AutoLoad_OF"}
    Private ReadOnly saved As Object() = Kept.Select(Function(n) Setting(n)).ToArray()
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    Private Shared Function Setting(name As String) As Object
        Return Settings.GetField(name).GetValue(Nothing)
    End Function

    Private Shared Sub SetSetting(name As String, value As Object)
        Settings.GetField(name).SetValue(Nothing, value)
    End Sub

    Private Shared Sub CallSettings(method As String, ParamArray args As Object())
        Settings.GetMethod(method).Invoke(Nothing, args)
    End Sub

    Private Shared Function Member(owner As Object, name As String) As Object
        Return owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(owner)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For i As Integer = 0 To Kept.Length - 1
            SetSetting(Kept(i), saved(i))
        Next
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub NewProfileWithAnOptionFile_IsSavedListedAndReadBack()
        SetSetting("Path_Profils_Folder", folder)
        CallSettings("Clear_Values_Profile")
        SetSetting("Path_OF", "/games/save/EDIT.bin")
        SetSetting("AutoLoad_OF", True)
        CallSettings("Save_Profil", "Derby")

        CallSettings("Clear_Values_Profile")
        Using options As New PROEVOEditeur2013.Options
            options.Charger_Listbox_Profils()
            Assert.Equal("Derby", Assert.Single(CType(Member(options, "ListBox_Profils"), ListBox).Items.Cast(Of String)()))
        End Using
        CallSettings("Load_Profil", "Derby")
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
        CallSettings("Load_Parametres")
        Assert.Equal(",", Setting("CsvSeparator"))
        Assert.False(CBool(Setting("Check_Updates")))
        Assert.Equal("3", Setting("Export_Encoding"))
    End Sub

End Class

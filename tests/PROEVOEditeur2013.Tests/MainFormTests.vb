Imports System.Windows.Forms
Imports Xunit

' The main window as the program starts it: its Load on a machine with no PEES.ini and no
' profile, then a toolbar button that opens its editor inside it and the Tools menu's windows.
Public Class MainFormTests
    Inherits KeepsProgramState

    <Fact>
    Public Sub Load_WithoutSettings_ShowsTheWindowAndRegistersIt()
        ' No PEES.ini and no profile exist, so Show runs the form's Load on its defaults; the
        ' asserts check that Load stored the form itself and a log in the settings.
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Assert.True(main.Visible)
            Assert.Same(main, Setting("Main_Form"))
            Assert.NotNull(Setting("MyLog"))
        End Using
    End Sub

    <Fact>
    Public Sub PesDatabaseButton_OpensItsEditorAsMdiChild()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            ' The button is looked up by item key across the form's ToolStrips, so the test does
            ' not depend on which strip holds it; First fails the test if none does.
            Dim strip = main.Controls.OfType(Of ToolStrip)().First(Function(s) s.Items.ContainsKey("ToolStripButton_PES_DB"))
            strip.Items("ToolStripButton_PES_DB").PerformClick()
            ' The editor must open as an MDI child of main, not as a separate window.
            Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is PROEVOEditeur2013.PES_DB_2013_Form)
        End Using
    End Sub

    <Fact>
    Public Sub ToolsMenu_OpensTheChecksumUtilityAndTheFaceScanConverter()
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.Cancel, Nothing)
            main.Show()
            ' Menu items are private members, reached through Member and clicked as a user would.
            CType(Member(main, "ChecksumUtilityToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            ' Assert.Single fails unless exactly one Checksum_2013 is open and returns it, so it
            ' can be closed before the next menu item.
            Assert.Single(Application.OpenForms.OfType(Of PROEVOEditeur2013.Checksum_2013)()).Close()
            CType(Member(main, "FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            ' My.MyProject is Friend to the program, so its Forms collection is fetched by
            ' reflection to reach the converter's default instance.
            Dim forms As Object = Program.GetType("PROEVOEditeur2013.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
            ' The converter's DialogResult must be Cancel, the result the Answering scope was set
            ' up with.
            Assert.Equal(DialogResult.Cancel, CType(Member(forms, "Scan_Faces"), Form).DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub ProfilePickedInTheStatusStrip_IsLoaded()
        Dim folder As String = TempFolder() & IO.Path.DirectorySeparatorChar
        SetSetting("Path_Profils_Folder", folder)
        CallModule("Parametres_Generaux", "Clear_Values_Profile")
        SetSetting("Path_OF", "/games/save/EDIT.bin")
        CallModule("Parametres_Generaux", "Save_Profil", "Derby")
        ' Clearing again after the save empties Path_OF, so the value checked below can only come
        ' from loading Derby.
        CallModule("Parametres_Generaux", "Clear_Values_Profile")
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim profiles = CType(main.Controls.OfType(Of StatusStrip)().First().Items("ToolStripComboBox_Profiles"), ToolStripComboBox)
            ' Only the selection is changed; the combo box's change of selection has to load the
            ' profile.
            profiles.SelectedItem = "Derby"
            Assert.Equal({"Derby", "/games/save/EDIT.bin"}, {Setting("Selected_Profil_Name"), Setting("Path_OF")})
        End Using
        ' Deleted after the Using, once the form is disposed.
        IO.Directory.Delete(folder, True)
    End Sub

    ' Help > Check Update on a server whose version file holds the running version and a line end:
    ' the versions are compared as versions, so the window says it is up to date.
    <Fact>
    Public Sub CheckUpdate_ServerHoldsTheRunningVersion_SaysUpToDate()
        Dim folder As String = TempFolder()
        Dim info As Object = Program.GetType("PROEVOEditeur2013.My.MyProject").GetProperty("Application", Flags).GetValue(Nothing).Info
        ' The file name comes from the Update_File_Server setting, so the check finds the file in
        ' the temp folder.
        IO.File.WriteAllText(IO.Path.Combine(folder, CStr(Setting("Update_File_Server"))), info.Version.ToString() & vbCrLf)
        Dim texts As New List(Of String)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, texts)
            main.Show()
            ' Set after Show, so any value Load puts in Serveur_URL is replaced; the file URI ends
            ' with a separator, as a folder.
            SetSetting("Serveur_URL", New Uri(folder & IO.Path.DirectorySeparatorChar).AbsoluteUri)
            CType(Member(main, "CheckUpdateToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        End Using
        ' The message must be among the texts gathered through Answering.
        Assert.Contains("Your version is up to date !", texts)
        IO.Directory.Delete(folder, True)
    End Sub

End Class

Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit
Imports PES2013Lib

' The main window's option-file jobs on an option file the test builds: open, a refused file,
' save and reopen, version change, and compress/decompress through the Tools menu. Needs the test
' project to reference 001_PROEVOEditeur2013; modules and controls are Friend, hence the reflection.
Public Class OptionFileJobsTests

    Private Shared ReadOnly Program As Assembly = GetType(PROEVOEditeur2013.Main_2013_Form).Assembly
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Private Shared Function Setting(ByVal moduleName As String, ByVal name As String) As FieldInfo
        Return Program.GetType("PROEVOEditeur2013." & moduleName, True).GetField(name, Flags)
    End Function

    Private Shared Function P(ByVal name As String) As Integer
        Return CInt(Setting("Parametres_2013", name).GetValue(Nothing))
    End Function

    Private Shared Function Member(ByVal owner As Object, ByVal name As String) As Object
        Dim prop As PropertyInfo = owner.GetType().GetProperty(name, Flags)
        Return If(prop IsNot Nothing, prop.GetValue(owner), owner.GetType().GetField(name, Flags).GetValue(owner))
    End Function

    Private Shared Function Players(ByVal main As Form) As DataTable
        Return CType(Member(main, "Table_Players_2013"), DataTable)
    End Function

    ' Answers the dialogs a job opens: each file dialog gets the next name, any other modal
    ' dialog is closed after its text fields are kept in texts.
    Private Shared Function Answering(ByVal texts As List(Of String), ByVal ParamArray names() As String) As Timer
        Dim queue As New Queue(Of String)(names)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                   If Not f.Modal Then Continue For
                                   Dim name = f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                   If name Is Nothing Then
                                       For Each field In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String))
                                           texts.Add(CStr(field.GetValue(f)))
                                       Next
                                       f.DialogResult = DialogResult.OK
                                   Else
                                       name.Text = queue.Dequeue()
                                       f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ' An option file with player 1 "Dupont" in the first player record and team 1 "Olympique" in
    ' the first team records, encrypted as the game keeps it, and the cfg lists the load reads.
    Private Shared Function Build_Option_File(ByVal folder As String) As String
        Dim src(P("OF_Lenght_2013") - 1) As Byte
        Dim player As New Player13 With {.playerData = New Byte(P("Data_Players_Lenght_2013") - 1) {}}
        player.PlayedID = 1
        player.PlayerName = "Dupont"
        Buffer.BlockCopy(player.playerData, 0, src, P("Offset_OF_Players_2013"), player.playerData.Length)
        Dim team As New Team13 With {.TeamByte = New Byte(P("Data_TeamNames_Lenght_2013") - 1) {}}
        team.TeamName = "Olympique"
        team.IDTeam = 1
        Buffer.BlockCopy(team.teamData, 0, src, P("Offset_OF_TeamsNames_2013"), team.teamData.Length)
        Dim roster As New Rosters_Numbers13 With {.Rosters_NumbersData = New Byte(P("Data_Rosters_Numbers_Lenght_2013") - 1) {}}
        roster.IDTeam = 1
        Buffer.BlockCopy(roster.Rosters_NumbersData, 0, src, P("Offset_OF_Rosters_Numbers_2013"), roster.Rosters_NumbersData.Length)
        Load_Option_File._encrypt(src, src.Length)
        Dim path As String = IO.Path.Combine(folder, "EDIT.bin")
        File.WriteAllBytes(path, src)

        Dim cfg = Sub(field As String, lines As IEnumerable(Of String))
                      File.WriteAllLines(IO.Path.Combine(folder, field), lines)
                      Setting("Parametres_Generaux", field).SetValue(Nothing, IO.Path.Combine(folder, field))
                  End Sub
        cfg("Path_Leagues_cfg", Enumerable.Range(0, P("NB_Leagues_OF_2013")).Select(Function(i) i & ";League " & i & ";Real " & i & ";0"))
        cfg("Path_Nationalities_cfg", {"0;France" & String.Concat(Enumerable.Repeat(";x", 21)) & ";FRA"})
        cfg("Path_Boots_cfg", {"0;Boot;1;1;1;1;1;M;C;0;B;0"})
        cfg("Path_Callnames_English_cfg", {"7;Dupont"})
        Setting("Parametres_Generaux", "Callnames_Country").SetValue(Nothing, "English")
        Return path
    End Function

    Private Shared Sub Open(ByVal main As Form, ByVal path As String)
        main.GetType().GetMethod("Charger_OF").Invoke(main, {path})
    End Sub

    Private Shared Function Folder() As String
        Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Directory.CreateDirectory(f)
        Return f
    End Function

    <Fact>
    Public Sub Open_ReadsThePlayersAndTeams_AndUnlocksTheOptionFileMenus()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim path As String = Build_Option_File(Folder())
            Open(main, path)
            Assert.Equal("OF_MODE", Setting("Parametres_Generaux", "EDIT_MODE").GetValue(Nothing))
            Assert.Equal(path, Setting("Parametres_Generaux", "Path_OF").GetValue(Nothing))
            Assert.Equal("Dupont", Players(main).Rows(0)("Nom"))
            Assert.Equal("Olympique", CType(Member(main, "Table_Teams_2013"), DataTable).Rows(0)("TeamName1"))
            Assert.Equal("Dupont", CType(Member(main, "Table_Callnames_2013"), DataTable).Rows(0)("Callname"))
            Assert.True(CType(Member(main, "SaveToolStripMenuItem"), ToolStripMenuItem).Enabled)
            Assert.True(CType(Member(main, "ToolStripButton_Players"), ToolStripButton).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Open_RefusesAFileOfAnotherLength_WithItsMessage()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Setting("Parametres_Generaux", "EDIT_MODE").SetValue(Nothing, "DB_MODE")
            Dim path As String = IO.Path.Combine(Folder(), "short.bin")
            File.WriteAllBytes(path, New Byte(99) {})
            Dim texts As New List(Of String)
            Using Answering(texts)
                Open(main, path)
            End Using
            Assert.Contains(texts, Function(s) s IsNot Nothing AndAlso s.Contains("The file should have : " & P("OF_Lenght_2013") & " octets."))
            Assert.Equal("DB_MODE", Setting("Parametres_Generaux", "EDIT_MODE").GetValue(Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub Save_WritesTheEditedPlayerEncrypted_AndTheFileReopensWithIt()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim path As String = Build_Option_File(Folder())
            Open(main, path)
            Players(main).Rows(0)("Nom") = "Durand"
            Using Answering(New List(Of String))
                CType(Member(main, "SaveToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            End Using
            Dim saved As Byte() = File.ReadAllBytes(path)
            Assert.Equal(P("OF_Lenght_2013"), saved.Length)
            Players(main).Rows(0)("Nom") = "Other"
            Open(main, path)
            Assert.Equal("Durand", Players(main).Rows(0)("Nom"))
            Assert.Equal("Olympique", CType(Member(main, "Table_Teams_2013"), DataTable).Rows(0)("TeamName1"))
        End Using
    End Sub

    <Fact>
    Public Sub VersionMenus_StampTheVersionIntoTheLoadedFile()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Open(main, Build_Option_File(Folder()))
            CType(Member(main, "ToolStripMenuItem11"), ToolStripMenuItem).PerformClick()
            CType(Member(main, "ToolStripComboBox_Choose_Game_Version"), ToolStripComboBox).SelectedItem = "1.01"
            Dim src As Byte() = CType(Setting("ModuleBase", "src").GetValue(Nothing), Byte())
            Assert.Equal(100, BitConverter.ToUInt16(src, 788))
            Assert.Equal(101, src(800))
            Assert.Equal("1.00", CType(Member(main, "ToolStripSplitButton_DLC_Version"), ToolStripItem).Text)
            Assert.Equal("1.01", Setting("Parametres_Generaux", "Version_Game_OF").GetValue(Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub CompressThenDecompress_GivesTheFileBack()
        Dim dir As String = Folder()
        Dim original As String = IO.Path.Combine(dir, "data.bin")
        Dim data As Byte() = Enumerable.Range(0, 5000).Select(Function(i) CByte(i Mod 7)).ToArray()
        File.WriteAllBytes(original, data)
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Using Answering(New List(Of String), original, IO.Path.Combine(dir, "data.zlib"), IO.Path.Combine(dir, "data.zlib"), IO.Path.Combine(dir, "back.bin"))
                CType(Member(main, "CompressFileToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                CType(Member(main, "DecompressFileToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            End Using
        End Using
        Assert.True(File.ReadAllBytes(IO.Path.Combine(dir, "data.zlib")).Length < data.Length)
        Assert.Equal(data, File.ReadAllBytes(IO.Path.Combine(dir, "back.bin")))
    End Sub

End Class

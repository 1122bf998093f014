' These handlers on the Options form let the user locate game data files through dialogs, storing
' each choice in a path variable declared elsewhere. Nine handlers choose per-language callnames
' database files and one chooses the chants database. Each of these points the shared
' OpenFileDialog1 at a folder built from Path_Kitserver_Img plus an image name, limits it to a
' filename suffix, stores the picked path and then calls TestFiles. The folder handler does the
' same for the extra DLC folder, using its own FolderBrowserDialog. Five handlers select map.txt
' files under the GDB tree of Path_Kitserver and store the path without calling TestFiles. Each
' dialog-based handler leaves its stored path unchanged when the dialog is cancelled.
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The nine callnames handlers differ only in the language filename constant and the path
    ''' variable they write. All of them reuse OpenFileDialog1, so each one resets InitialDirectory,
    ''' Title, FileName and Filter before showing it; without that, the settings of whichever
    ''' handler ran last would appear here. FilterIndex is not reset, so after a dialog closes it
    ''' still holds the filter entry the user last chose.
    ''' </summary>
    Private Sub Button_Open_Callnames_ENG_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_ENG_DB_DLC.Click
        ' Path_Kitserver_Img and the image name are joined with no separator between them, so one
        ' of the two has to carry the backslash for this to name the image folder.
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_ENG_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        ' The suggested file name is "unnamed" followed by the language suffix, the same text
        ' shown in the title.
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_ENG_Filename_2013

        ' Filter strings are description|pattern pairs. For a suffix S this yields two entries:
        ' "database file (*S)" matching *S, and "All files (*.*)" matching everything. The user
        ' can therefore still pick a file with another ending.
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_ENG_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_ENG_Filename_2013 & "|All files (*.*)|*.*"
        ' Only Cancel leaves early. On OK the chosen path replaces the stored one, even when it is
        ' the same file.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_ENG_Data_DB = OpenFileDialog1.FileName
        ' TestFiles is called only after the new path is stored, so anything it reads from that
        ' variable sees this selection.
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same steps as the ENG handler, using the FRE filename constant and
    ''' Path_Extra_DLC_Callnames_FRE_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_FRE_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_FRE_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_FRE_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_FRE_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_FRE_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_FRE_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_FRE_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same steps as the ENG handler, using the GER filename constant and
    ''' Path_Extra_DLC_Callnames_GER_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_GER_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_GER_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_GER_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_GER_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_GER_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_GER_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_GER_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same steps as the ENG handler, using the GRE filename constant and
    ''' Path_Extra_DLC_Callnames_GRE_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_GRE_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_GRE_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_GRE_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_GRE_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_GRE_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_GRE_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_GRE_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same steps as the ENG handler, using the ITA filename constant and
    ''' Path_Extra_DLC_Callnames_ITA_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_ITA_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_ITA_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_ITA_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_ITA_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_ITA_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_ITA_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_ITA_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same steps as the ENG handler, using the JAP filename constant and
    ''' Path_Extra_DLC_Callnames_JAP_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_JAP_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_JAP_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_JAP_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_JAP_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_JAP_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_JAP_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_JAP_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same steps as the ENG handler, using the MEX filename constant and
    ''' Path_Extra_DLC_Callnames_MEX_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_MEX_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_MEX_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_MEX_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_MEX_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_MEX_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_MEX_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_MEX_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same steps as the ENG handler, using the POR filename constant and
    ''' Path_Extra_DLC_Callnames_POR_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_POR_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_POR_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_POR_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_POR_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_POR_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_POR_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_POR_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same steps as the ENG handler, using the SPA filename constant and
    ''' Path_Extra_DLC_Callnames_SPA_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_SPA_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Callnames_SPA_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_SPA_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_SPA_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_SPA_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_SPA_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Extra_DLC_Callnames_SPA_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

    ''' <summary>
    ''' Unlike the file handlers, this one creates a new FolderBrowserDialog on each click, so no
    ''' settings carry over from an earlier use.
    ''' </summary>
    Private Sub Button_Open_DLC_dt0f_Folder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_DLC_dt0f_Folder.Click
        Dim FolderDialog As FolderBrowserDialog
        FolderDialog = New FolderBrowserDialog
        FolderDialog.Description = "Select the extra DLC img folder in Kitserver - " & Extra_DLC_IMG_Name
        ' The dialog starts at the folder text currently in TextBoxKitserverIMG, not at the
        ' previously stored Path_Kitserver_Extra_DLC_Folder.
        FolderDialog.SelectedPath = TextBoxKitserverIMG.Text
        If FolderDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' This line runs only after OK. On Cancel the handler exits above, so the stored folder
        ' keeps its previous value and TestFiles is not run.
        Path_Kitserver_Extra_DLC_Folder = FolderDialog.SelectedPath

        ' As with the database handlers, TestFiles runs only after the new folder is stored.
        TestFiles()
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the callnames handlers. Here the folder and suffix come from
    ''' Chants_Map_IMG_Name_2013 and Chants_DB_Filename_2013, and the result goes to
    ''' Path_Chants_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Chants_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Chants_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Chants_Map_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Chants_DB_Filename_2013 & " file from " & Chants_Map_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Chants_DB_Filename_2013

        OpenFileDialog1.Filter = "database file (*" & Chants_DB_Filename_2013 & ")|*" & Chants_DB_Filename_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Chants_Data_DB = OpenFileDialog1.FileName
        ' This is the last handler in this group that calls TestFiles; the map handlers below only
        ' store their path.
        TestFiles()

    End Sub

    Private Sub Button_Open_Boots_Preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Boots_Preview.Click

    End Sub

    Private Sub Button_Open_Banners_Preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Banners_Preview.Click

    End Sub

    ''' <summary>
    ''' The five map handlers share one pattern: open OpenFileDialog1 in a subfolder of
    ''' Path_Kitserver\GDB, suggest map.txt, and store the chosen file in its own variable.
    ''' </summary>
    Private Sub BtnLoadUniMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadUniMap.Click

        OpenFileDialog1.InitialDirectory = Path_Kitserver & "\GDB\" & "uni"

        OpenFileDialog1.Title = "Select your map.txt file for uni in GDB kitserver"
        OpenFileDialog1.FileName = "map.txt"

        ' The filter has a single entry matching *.txt, so unlike the database dialogs there is no
        ' All files choice.
        OpenFileDialog1.Filter = "(*.txt)|*.txt"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' Any .txt file is accepted here; nothing checks that its name is map.txt.
        Path_Kitserver_Map_Uni = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Same as the uni handler, for the faces subfolder and Path_Kitserver_Map_Faces.
    ''' </summary>
    Private Sub BtnLoadFacesMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadFacesMap.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver & "\GDB\" & "faces"

        OpenFileDialog1.Title = "Select your map.txt file for faces in GDB kitserver"
        OpenFileDialog1.FileName = "map.txt"

        OpenFileDialog1.Filter = "(*.txt)|*.txt"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Kitserver_Map_Faces = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Same as the uni handler, for the boots subfolder and Path_Kitserver_Map_Boots.
    ''' </summary>
    Private Sub BtnLoadBootsMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadBootsMap.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver & "\GDB\" & "boots"

        OpenFileDialog1.Title = "Select your map.txt file for boots in GDB kitserver"
        OpenFileDialog1.FileName = "map.txt"

        OpenFileDialog1.Filter = "(*.txt)|*.txt"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Kitserver_Map_Boots = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Same as the uni handler, for the balls subfolder and Path_Kitserver_Map_Balls.
    ''' </summary>
    Private Sub BtnLoadBallsMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadBallsMap.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver & "\GDB\" & "balls"

        OpenFileDialog1.Title = "Select your map.txt file for balls in GDB kitserver"
        OpenFileDialog1.FileName = "map.txt"

        OpenFileDialog1.Filter = "(*.txt)|*.txt"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Path_Kitserver_Map_Balls = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Same as the uni handler, for the stadiums subfolder and Path_Kitserver_Map_Stadiums.
    ''' </summary>
    Private Sub BtnLoadStadiumsMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadStadiumsMap.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver & "\GDB\" & "stadiums"

        OpenFileDialog1.Title = "Select your map.txt file for stadiums in GDB kitserver"
        OpenFileDialog1.FileName = "map.txt"

        OpenFileDialog1.Filter = "(*.txt)|*.txt"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' Only this variable changes; on Cancel the handler exits before reaching this line and
        ' the earlier path stays.
        Path_Kitserver_Map_Stadiums = OpenFileDialog1.FileName
    End Sub

End Class

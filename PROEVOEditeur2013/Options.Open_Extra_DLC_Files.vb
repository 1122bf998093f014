' Lets the user point each extra DLC database file, plus one flags file, at a location on disk,
' with one button per file. Every click handler takes the same path. It primes the form's single
' OpenFileDialog1 with a start folder inside the kitserver image directory, plus a title, a
' default name and a filter built from that file's name constant. It then shows the dialog modally
' and, on anything but Cancel, writes the chosen path into the matching Parametres_Generaux
' property. Each handler then calls TestFiles, so that call always runs after the new path is
' stored. Because the dialog is shared, every handler rewrites all four settings before showing
' it.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Convert
Imports System.Math
Imports System.Windows.Forms
Imports System.Drawing.Color

Imports System.Security.Cryptography
Imports zlib


Partial Public Class Options
    Inherits System.Windows.Forms.Form

#Region "Chargement des IMG Extra DLC"

#Region "IMG Extra DLC Balls DB"


    ''' <summary>
    ''' Handles the balls database button. Every handler below repeats this pattern, each with its
    ''' own filename constant and its own Parametres_Generaux property, so a change to one usually
    ''' has to be copied to all.
    ''' </summary>
    Private Sub Button_Open_Balls_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Balls_DB_DLC.Click
        ' The start folder is a plain string concatenation with no separator added between the two
        ' parts. It only lands inside the image folder when Path_Kitserver_Img already ends with a
        ' path separator.
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Balls_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Balls datas]"
        ' The suggested name is the literal "unnamed" followed by the filename constant, so it
        ' matches the first filter pattern.
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Balls_DB_Filename_2013
        ' With the constant written as X, the filter becomes "database file (*X)|*X|All files
        ' (*.*)|*.*". The first entry lists only files whose names end in X, and the second lists
        ' everything, so a file of any name can still be picked.
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Balls_DB_Filename_2013 & ")|*" & Extra_DLC_Balls_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        ' Only Cancel is tested, so any other result, normally OK, falls through and overwrites
        ' the stored path. FilterIndex is never set, so the entry chosen in an earlier dialog on
        ' this shared instance stays selected.
        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        ' On cancel this line is skipped, leaving the previously stored balls path untouched.
        Parametres_Generaux.Path_Extra_DLC_Balls_Data_DB = OpenFileDialog1.FileName
        ' Runs only after the assignment above, so it works from the newly chosen path, and it is
        ' skipped entirely when the dialog is cancelled.
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Locked Players DB"


    ''' <summary>
    ''' Locked players variant with an identical flow, storing into
    ''' Path_Extra_DLC_Locked_Players_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Locked_Players_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Locked_Players_DB_DLC.Click
        ' The start folder, title, name and filter must be set again here because OpenFileDialog1
        ' still holds whatever the last handler wrote.
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Locked_Players_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Locked Players datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Locked_Players_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Locked_Players_DB_Filename_2013 & ")|*" & Extra_DLC_Locked_Players_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        ' The FileName returned by the dialog is a full path, so the property receives an absolute
        ' location rather than a name relative to the start folder.
        Parametres_Generaux.Path_Extra_DLC_Locked_Players_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Players DB"


    ''' <summary>
    ''' Players database variant, storing into Path_Extra_DLC_Players_Data_DB. That property is
    ''' separate from the club players path set by a CLB handler further down.
    ''' </summary>
    Private Sub Button_Open_Players_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Players_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Players_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Players datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Players_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Players_DB_Filename_2013 & ")|*" & Extra_DLC_Players_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Players_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Boots DB"

    ''' <summary>
    ''' Boots database variant, with the same steps, storing its result in
    ''' Path_Extra_DLC_Boots_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Boots_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Boots_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Boots_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Boots datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Boots_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Boots_DB_Filename_2013 & ")|*" & Extra_DLC_Boots_DB_Filename_2013 & _
             "|All files (*.*)|*.*"

        ' Closing the dialog by any means other than OK, such as the window close box, reports
        ' Cancel, so that also ends the handler here.
        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Boots_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Formations DB"

    ''' <summary>
    ''' Formations database variant, writing Path_Extra_DLC_Formations_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Formations_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Formations_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Formations_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Formations datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Formations_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Formations_DB_Filename_2013 & ")|*" & Extra_DLC_Formations_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Formations_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Teams_Names DB"

    ''' <summary>
    ''' Teams names variant. The button is Button_Open_TeamsNames_DB_DLC while the constant is
    ''' Extra_DLC_Teams_Names_DB_Filename_2013, so search for both spellings when editing.
    ''' </summary>
    Private Sub Button_Open_TeamsNames_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_TeamsNames_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Teams_Names_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Teams_Names_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Teams_Names_DB_Filename_2013 & ")|*" & Extra_DLC_Teams_Names_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        ' Stored under Path_Extra_DLC_TeamsNames_Data_DB, which lacks the underscore that the
        ' filename constant has.
        Parametres_Generaux.Path_Extra_DLC_TeamsNames_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Rosters DB"

    ''' <summary>
    ''' Rosters database variant, writing Path_Extra_DLC_Rosters_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Rosters_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Rosters_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Rosters_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Rosters_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Rosters_DB_Filename_2013 & ")|*" & Extra_DLC_Rosters_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Rosters_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Teams_Data DB"

    ''' <summary>
    ''' Teams data variant. The button says Teams_Data, but the filename constant is
    ''' Extra_DLC_Teams_DB_Filename_2013 and the target property is Path_Extra_DLC_Teams_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Teams_Data_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Teams_Data_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Teams_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Teams_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Teams_DB_Filename_2013 & ")|*" & Extra_DLC_Teams_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Teams_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Leagues DB"

    ''' <summary>
    ''' Leagues database variant, writing Path_Extra_DLC_Leagues_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Leagues_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Leagues_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Leagues_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Leagues_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Leagues_DB_Filename_2013 & ")|*" & Extra_DLC_Leagues_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Leagues_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Kits DB"

    ''' <summary>
    ''' Kits database variant, writing Path_Extra_DLC_Kits_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Kits_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Kits_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Kits_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Kits_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Kits_DB_Filename_2013 & ")|*" & Extra_DLC_Kits_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Kits_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Flags 128 DB"

    ''' <summary>
    ''' Flags variant. Unlike the database handlers, its target property ends in _File rather than
    ''' _DB, but the dialog flow and the trailing TestFiles call are the same.
    ''' </summary>
    Private Sub Button_Open_Flags_128_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Flags_128_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Flags_128_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Flags_128_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Flags_128_Filename_2013 & ")|*" & Extra_DLC_Flags_128_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        ' Path_Extra_DLC_Flags_128_File is the only target property in this file that is not named
        ' as a data DB.
        Parametres_Generaux.Path_Extra_DLC_Flags_128_File = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#End Region

#Region "Chargement des IMG Extra DLC CLB"

#Region "IMG Extra DLC Players CLB DB"


    ''' <summary>
    ''' First of the club (CLB) handlers. They open the same start folder as the handlers above and
    ''' differ only in their CLB filename constants and CLB target properties.
    ''' </summary>
    Private Sub Button_Open_Players_CLB_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Players_CLB_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Players_CLB_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Players datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Players_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Players_CLB_DB_Filename_2013 & ")|*" & Extra_DLC_Players_CLB_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        ' Kept apart from Path_Extra_DLC_Players_Data_DB, so choosing one players file never
        ' changes the other.
        Parametres_Generaux.Path_Extra_DLC_Players_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Formations CLB DB"

    ''' <summary>
    ''' Club formations variant, writing Path_Extra_DLC_Formations_CLB_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Formations_CLB_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Formations_CLB_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Formations_CLB_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Formations datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Formations_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Formations_CLB_DB_Filename_2013 & ")|*" & Extra_DLC_Formations_CLB_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Formations_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Teams_Names CLB DB"

    ''' <summary>
    ''' Club teams names variant, writing Path_Extra_DLC_TeamsNames_CLB_Data_DB.
    ''' </summary>
    Private Sub Button_Open_TeamsNames_CLB_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_TeamsNames_CLB_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Teams_Names_CLB_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Teams_Names_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Teams_Names_CLB_DB_Filename_2013 & ")|*" & Extra_DLC_Teams_Names_CLB_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_TeamsNames_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Rosters CLB DB"

    ''' <summary>
    ''' Club rosters variant, writing Path_Extra_DLC_Rosters_CLB_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Rosters_CLB_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Rosters_CLB_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Rosters_CLB_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Rosters_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Rosters_CLB_DB_Filename_2013 & ")|*" & Extra_DLC_Rosters_CLB_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Rosters_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Teams_Data CLB DB"

    ''' <summary>
    ''' Club teams data variant, using Extra_DLC_Teams_CLB_DB_Filename_2013 for the dialog and
    ''' Path_Extra_DLC_Teams_CLB_Data_DB for the result.
    ''' </summary>
    Private Sub Button_Open_Teams_Data_CLB_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Teams_Data_CLB_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Teams_CLB_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Teams_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Teams_CLB_DB_Filename_2013 & ")|*" & Extra_DLC_Teams_CLB_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Teams_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Leagues CLB DB"

    ''' <summary>
    ''' Club leagues variant, writing Path_Extra_DLC_Leagues_CLB_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Leagues_CLB_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Leagues_CLB_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Leagues_CLB_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Leagues_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Leagues_CLB_DB_Filename_2013 & ")|*" & Extra_DLC_Leagues_CLB_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Leagues_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Kits CLB DB"

    ''' <summary>
    ''' Club kits variant, writing Path_Extra_DLC_Kits_CLB_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Kits_CLB_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Kits_CLB_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Kits_CLB_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Kits_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Kits_CLB_DB_Filename_2013 & ")|*" & Extra_DLC_Kits_CLB_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Kits_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#End Region

#Region "Chargement des IMG Extra DLC Misc"

#Region "IMG Extra DLC Chants DB"

    ''' <summary>
    ''' Chants database variant. Its folder, default name and filter are built from
    ''' Extra_DLC_Chants_DB_Filename_2013 the same way as in every other handler.
    ''' </summary>
    Private Sub Button_Open_Chants_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Chants_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Chants_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Chants_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Chants_DB_Filename_2013 & ")|*" & Extra_DLC_Chants_DB_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Chants_Data_DB = OpenFileDialog1.FileName
        TestFiles()
    End Sub

#End Region

#Region "IMG Extra DLC Brasilian Callnames DB"

    ''' <summary>
    ''' Callnames database variant, with its filter and default name built from
    ''' Extra_DLC_Callnames_DB_BRA_Filename_2013 and its result stored in
    ''' Path_Extra_DLC_Callnames_BRA_Data_DB.
    ''' </summary>
    Private Sub Button_Open_Callnames_BRA_DB_DLC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Callnames_BRA_DB_DLC.Click
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Callnames_DB_BRA_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [Chants Map datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Callnames_DB_BRA_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_Callnames_DB_BRA_Filename_2013 & ")|*" & Extra_DLC_Callnames_DB_BRA_Filename_2013 & _
            "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        Parametres_Generaux.Path_Extra_DLC_Callnames_BRA_Data_DB = OpenFileDialog1.FileName
        ' As in every handler here, TestFiles runs once per accepted selection, so picking several
        ' files in turn means several calls.
        TestFiles()
    End Sub

#End Region


#End Region

End Class

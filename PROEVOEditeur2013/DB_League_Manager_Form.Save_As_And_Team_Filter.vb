' Handles two actions of the league manager form: saving the league data to a path the user picks,
' and filling the team list ListView11 from the filter combo box. The Save As handler sets up
' SaveFileDialog1 from Parametres_2011 file names and passes the chosen path to
' Save_File_League_Manager. The filter handler maps each combo index either to the full list,
' through Tri_All_Teams_1, or to a pair of bounds passed to Tri_Teams_1. Tri_All_Teams_1 reads
' Table_Teams_2013 from the main form through a DataView sorted on Index, and shows each team's ID
' and its name in the language set in Parametres_Generaux.Language_OF.
Imports System
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Resources
Imports PROEVOEditeur2013.PES2008
Imports PROEVOEditeur2013.PES2008.Textes
Imports PROEVOEditeur2013.PES2009
Imports PROEVOEditeur2013.PES2009.Textes
Imports PROEVOEditeur2013.PES2011
Imports PROEVOEditeur2013.PES2011.Textes
Imports PROEVOEditeur2013.PES2012
Imports PROEVOEditeur2013.PES2012.Textes

Partial Public Class DB_League_Manager_Form
    Inherits System.Windows.Forms.Form

#Region "Menu Save As"

    ''' <summary>
    ''' The dialog is set up again on every click, so the folder, title, default name and filter are
    ''' reset to these values each time, whatever the user chose before.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Me.SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Me.SaveFileDialog1.Title = "Save unnamed" & Parametres_2011.Leagues_DB_Filename & " file from " & Parametres_2011.DataBase_IMG_Name & " or unnamed" & Parametres_2011.Extra_DLC_Leagues_DB_Filename & " from " & Parametres_2011.Extra_DLC_IMG_Name
        Me.SaveFileDialog1.FileName = "Leagues" & Parametres_2011.Extra_DLC_Leagues_DB_Filename
        ' The filter string holds three description/pattern pairs separated by "|": the extra DLC
        ' leagues pattern, the main leagues pattern, and all files.
        Me.SaveFileDialog1.Filter = "(" & Parametres_2011.Extra_DLC_Leagues_DB_Filename_Search & ")|" & Parametres_2011.Extra_DLC_Leagues_DB_Filename_Search & "|(" & Parametres_2011.Leagues_DB_Filename_Search & ")|" & Parametres_2011.Leagues_DB_Filename_Search & "|All files (*.*)|*.*"

        ' Saving and the confirmation run only when the user confirms; Cancel leaves everything
        ' untouched.
        If (Me.SaveFileDialog1.ShowDialog(Me)) = DialogResult.OK Then
            Save_File_League_Manager(Me.SaveFileDialog1.FileName)
            ' The message appears only after Save_File_League_Manager returns, so an exception
            ' thrown while saving stops it from showing.
            MessageBox.Show(System.IO.Path.GetFileName(Me.SaveFileDialog1.FileName) & " have been saved here :" & vbCrLf & vbCrLf & Me.SaveFileDialog1.FileName, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
#End Region
#Region "Filter Teams"

    Private Sub ComboBox_Filter_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Filter_1.SelectedIndexChanged
        ' Each index picks a fixed pair of bounds for Tri_Teams_1. For example, index 2 passes 34
        ' and 47. A SelectedIndex of -1 (nothing selected) or any index above 21 matches no case,
        ' so the list is left as it is.
        Select Case Me.ComboBox_Filter_1.SelectedIndex
            Case 0
                Tri_All_Teams_1()
            Case 1
                Tri_Teams_1(0, 33)
            Case 2
                Tri_Teams_1(34, 47)
            Case 3
                Tri_Teams_1(48, 53)
            Case 4
                Tri_Teams_1(54, 63)
            Case 5
                Tri_Teams_1(64, 80)
            Case 6
                Tri_Teams_1(81, 87)
            Case 7
                Tri_Teams_1(88, 107)
            Case 8
                Tri_Teams_1(108, 127)
            Case 9
                Tri_Teams_1(128, 147)
            Case 10
                Tri_Teams_1(148, 165)
            Case 11
                Tri_Teams_1(166, 181)
            Case 12
                Tri_Teams_1(182, 201)
            Case 13
                Tri_Teams_1(202, 229)
            Case 14
                Tri_Teams_1(230, 231)
            Case 15
                Tri_Teams_1(232, 249)
            Case 16
                Tri_Teams_1(250, 267)
            Case 17
                Tri_Teams_1(268, 274)
            Case 18
                Tri_Teams_1(275, 276)
            Case 19
                Tri_Teams_1(277, 288)
            Case 20
                Tri_Teams_1(289, 326)
            Case 21
                ' The last group's upper bound comes from the team count, so it follows
                ' Parametres_2012.NB_Teams_DB_2012. A count of 400 would give 327 to 399.
                Tri_Teams_1(327, Parametres_2012.NB_Teams_DB_2012 - 1)
        End Select
    End Sub
#End Region
    ''' <summary>
    ''' Rebuilds ListView11 with every row of Table_Teams_2013, in ascending order of the Index
    ''' column, and puts the new view in the field vue_triee_Teams_1.
    ''' </summary>
    Public Sub Tri_All_Teams_1()
        Dim n As Integer
        Dim enregistrement As ListViewItem
        ' Clearing first keeps repeated calls from adding the teams twice.
        Me.ListView11.Items.Clear()

        Me.vue_triee_Teams_1 = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013)
        ' The view sets the display order only; the table's own row order does not change.
        vue_triee_Teams_1.Sort = "Index ASC"

        For cpt As Integer = 0 To vue_triee_Teams_1.Count - 1
            ' The view's row order differs from the table's, so the row's position in
            ' Table_Teams_2013 is looked up to read its columns by position.
            n = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows.IndexOf(vue_triee_Teams_1(cpt).Row)
            enregistrement = New ListViewItem
            enregistrement.Text = CStr(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("ID"))

            ' Only the name column for the current language is added as a second column. If
            ' Language_OF matches none of these strings, the item shows the ID alone.
            Select Case Parametres_Generaux.Language_OF
                Case "English"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName1"))
                Case "French"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_French"))
                Case "German"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_German"))
                Case "Italian"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Italian"))
                Case "Spanish"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Spanish"))
                Case "Japanese"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Japanese"))
                Case "Korean"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Korean"))
                Case "Chinese"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Chinese"))
                Case "USA"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_USA"))
                Case "Polish"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Polish"))
                Case "Portugues"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Portugues"))
                Case "Mexican"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Mexican"))
                Case "Russian"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Russian"))
                Case "Greek"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Greek"))
                Case "Swedish"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Swedish"))
                Case "Dutch"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Dutch"))
                Case "Brasilian"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Brasilian"))
                Case "Turkish"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Turkish"))

                Case "Unknown"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Unk"))
                Case "Arabic"
                    enregistrement.SubItems.Add(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(n).Item("TeamName_Arabic"))
            End Select
            ' Items are added in view order, so the list follows the ascending Index sort.
            Me.ListView11.Items.Add(enregistrement)
        Next
    End Sub
End Class

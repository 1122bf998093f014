' Fills ListView1 with every team from Main_Form.Table_Teams_2013, sorted by the Order_Base
' column. Each row shows the team ID, its abbreviation and the team name in the language held in
' Language_OF. The sorted view is kept in vue_triee2_DB, and the table must already be loaded
' before this runs.
Imports System.IO 'Read, write...
Imports System.Math 'Pi, E...
Imports System.Media 'SoundPlayer
Imports Microsoft.VisualBasic.PowerPacks 'PrintForm, LineShape, OvalShape control
Imports System.Data.OleDb 'Manipulate Access database
Imports System.Text 'Manipule les Strings
Imports System.Runtime.InteropServices 'Used to access a ressource in a form
Imports PES2013Lib
Imports System.Xml.XPath
Imports System.Data.SqlClient


Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form

    Sub Tri_All_Teams_DB()

        ' Clearing first means each call rebuilds the list from scratch, so calling it again does
        ' not duplicate rows.
        ListView1.Items.Clear()
        ' A new DataView is made on each call. Sorting it leaves the underlying table's row order
        ' untouched.
        vue_triee2_DB = New DataView(Main_Form.Table_Teams_2013)
        vue_triee2_DB.Sort = "Order_Base ASC"
        ' Rows are read through the sorted view, so ListView item i matches vue_triee2_DB row i,
        ' not table row i.
        For i As Integer = 0 To vue_triee2_DB.Count - 1
            Dim listitem As New ListViewItem

            ' The ID becomes the first column (item text) and the abbreviation the second.
            listitem.Text = vue_triee2_DB.Item(i).Item("ID")
            listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamAbrev"))

            ' The third column comes from the name field matching Language_OF, compared exactly as
            ' written, so "english" would not match "English". If no case matches, no name subitem
            ' is added and the row has only two columns.
            Select Case Language_OF
                Case "English"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName1"))
                Case "French"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_French"))
                Case "German"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_German"))
                Case "Italian"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Italian"))
                Case "Spanish"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Spanish"))
                Case "Japanese"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Japanese"))
                Case "Korean"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Korean"))
                Case "Chinese"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Chinese"))
                Case "USA"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_USA"))
                Case "Polish"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Polish"))
                Case "Portugues"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Portugues"))
                Case "Mexican"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Mexican"))
                Case "Russian"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Russian"))
                Case "Greek"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Greek"))
                Case "Swedish"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Swedish"))
                Case "Dutch"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Dutch"))
                Case "Brasilian"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Brasilian"))
                Case "Turkish"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Turkish"))
                Case "Unknown"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Unk"))
                Case "Arabic"
                    listitem.SubItems.Add(vue_triee2_DB.Item(i).Item("TeamName_Arabic"))
            End Select
            ' The item is added only after all its subitems are set.
            ListView1.Items.Add(listitem)
        Next
    End Sub

End Class

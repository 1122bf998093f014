' Fills the nationalities list view from the shared 2013 nationalities table, one list row per
' table row, in an order chosen by the caller. Each call builds a new DataView and keeps it in
' vue_triee2, so that field holds the sort order last displayed. The columns are the ID, the
' abbreviation and a name whose column depends on the current Language_OF value.
Partial Public Class Countries_2013_Form
    Inherits System.Windows.Forms.Form

    Sub Tri_Nationalities(ByVal Filter As String)
        ' Clearing first makes repeated calls replace the rows instead of adding duplicates.
        ListView11.Items.Clear()
        vue_triee2 = New DataView(Main_Form.Table_Nationalites_2013)
        ' Only "Index" and "ID" set a sort. Any other Filter leaves the view in the table's own
        ' row order.
        Select Case Filter
            Case "Index"
                vue_triee2.Sort = "Index ASC"
            Case "ID"
                vue_triee2.Sort = "ID ASC"
        End Select
        ' The count is read after sorting, so index i below walks the sorted view and list item i
        ' matches row i of vue_triee2.
        Dim Nombre_Joueurs As Integer = vue_triee2.Count

        For i As Integer = 0 To Nombre_Joueurs - 1 Step 1
            Dim temp As New ListViewItem
            temp.Text = vue_triee2.Item(i).Item("ID")

            temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Abrev"))
            ' A Language_OF value that matches no case adds no name subitem, leaving that row with
            ' only the ID and abbreviation columns.
            Select Case Language_OF
                Case "English"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_English"))
                Case "French"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_French"))
                Case "German"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_German"))
                Case "Italian"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Italian"))
                Case "Spanish"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Spanish"))
                Case "Japanese"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Japanese"))
                Case "Korean"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Korean"))
                Case "Chinese"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Chinese"))
                Case "USA"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_USA"))
                Case "Polish"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Polish"))
                Case "Portugues"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Portugues"))
                Case "Mexican"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Mexican"))
                Case "Russian"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Russian"))
                Case "Greek"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Greek"))
                Case "Swedish"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Swedish"))
                Case "Dutch"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Dutch"))
                Case "Brasilian"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Brasilian"))
                Case "Turkish"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Turkish"))
                ' "Unknown" reads the Name_Unk column, not a Name_Unknown one.
                Case "Unknown"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Unk"))
                Case "Arabic"
                    temp.SubItems.Add(vue_triee2.Item(i).Item("Name_Arabic"))
            End Select

            ListView11.Items.Add(temp)
        Next
    End Sub

End Class

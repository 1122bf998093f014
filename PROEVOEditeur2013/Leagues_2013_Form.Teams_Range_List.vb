' Fills ListView11 with the teams from Main_Form.Table_Teams_2013 whose Order_Base lies in a given
' range, sorted by ascending Order_Base. Each row shows the team ID, its abbreviation and a team
' name taken from the column chosen by Language_OF. The filtered view is kept in the form field
' vue_triee2, which is rebuilt on every call.
Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both bounds are inclusive, so Tri_Teams(10, 20) lists every team whose Order_Base is from 10
    ''' through 20.
    ''' </summary>
    Sub Tri_Teams(ByVal ID_Start As Integer, ByVal ID_End As Integer)

        Dim IDStart As String
        Dim IDEnd As String
        Dim Lignes As Integer
        Dim n As Integer
        Dim litem As ListViewItem

        ' Clearing first means repeated calls replace the list rather than add to it.
        ListView11.Items.Clear()

        ' A fresh view replaces any earlier one in vue_triee2, so it always reflects the latest
        ' range requested.
        vue_triee2 = New DataView(Main_Form.Table_Teams_2013)
        vue_triee2.Sort = "Order_Base ASC"

        ' The bounds become strings because the filter expression is built by concatenating text.
        IDStart = ID_Start
        IDEnd = ID_End

        With vue_triee2
            .RowFilter = "Order_Base >=  '" & IDStart & "' and Order_Base <=  '" & IDEnd & "' "
            Lignes = vue_triee2.Count
        End With

        For n = 0 To Lignes - 1
            litem = New ListViewItem
            litem.Text = vue_triee2(n)("ID")
            litem.SubItems.Add(vue_triee2(n)("TeamAbrev"))

            ' The name column depends on Language_OF. Any other value adds no name subitem, so
            ' that row shows only the ID and abbreviation.
            Select Case Language_OF
                Case "English"
                    litem.SubItems.Add(vue_triee2(n)("TeamName1"))
                Case "French"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_French"))
                Case "German"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_German"))
                Case "Italian"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Italian"))
                Case "Spanish"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Spanish"))
                Case "Japanese"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Japanese"))
                Case "Korean"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Korean"))
                Case "Chinese"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Chinese"))
                Case "USA"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_USA"))
                Case "Polish"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Polish"))
                Case "Portugues"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Portugues"))
                Case "Mexican"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Mexican"))
                Case "Russian"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Russian"))
                Case "Greek"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Greek"))
                Case "Swedish"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Swedish"))
                Case "Dutch"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Dutch"))
                Case "Brasilian"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Brasilian"))
                Case "Turkish"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Turkish"))
                Case "Unknown"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Unk"))
                Case "Arabic"
                    litem.SubItems.Add(vue_triee2(n)("TeamName_Arabic"))

            End Select

            ListView11.Items.Add(litem)
        Next n

    End Sub

End Class

' Lists every team in the main form's 2013 team table in ListView11, sorted ascending by
' Order_Base. Each row shows the team's ID, its abbreviation and its name in the interface
' language. The sorted view is kept in the form field vue_triee2 rather than a local variable, so
' it remains on the form after the list is filled.
Imports System.Drawing.Imaging

Partial Public Class Leagues_2013_Form
    Inherits Form

#Region "Trier les équipes"

    Public Sub Tri_All_Teams()

        ' Clearing first keeps repeated calls from adding each team a second time.
        ListView11.Items.Clear()

        ' A new view is built on every call, so rows reflect the table's current contents and
        ' order comes from Order_Base, not from ID.
        vue_triee2 = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013)
        vue_triee2.Sort = "Order_Base ASC"

        '*****CHARGER LA LISTE A L'AIDE DE LA DATAVIEW *******

        Dim nbrdeligne_II As Integer
        ' With an empty table the count is 0, the loop body never runs and the list stays empty.
        nbrdeligne_II = vue_triee2.Count

        For ligne As Integer = 0 To nbrdeligne_II - 1

            Dim listitem As New ListViewItem

            ' The ID becomes the first column; the abbreviation and localized name follow as
            ' subitems in that order.
            listitem.Text = vue_triee2(ligne)("ID")

            listitem.SubItems.Add(vue_triee2(ligne)("TeamAbrev"))

            ' Each language value maps to its own name column, e.g. "USA" reads TeamName_USA and
            ' "Unknown" reads TeamName_Unk. A value matching no case adds no name subitem, leaving
            ' that row with two columns.
            Select Case Parametres_Generaux.Language_OF
                Case "English"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName1"))

                Case "French"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_French"))

                Case "German"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_German"))

                Case "Italian"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Italian"))


                Case "Spanish"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Spanish"))


                Case "Japanese"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Japanese"))


                Case "Korean"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Korean"))

                Case "Chinese"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Chinese"))

                Case "USA"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_USA"))

                Case "Polish"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Polish"))

                Case "Portugues"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Portugues"))

                Case "Mexican"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Mexican"))

                Case "Russian"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Russian"))


                Case "Greek"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Greek"))

                Case "Swedish"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Swedish"))

                Case "Dutch"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Dutch"))


                Case "Brasilian"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Brasilian"))


                Case "Turkish"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Turkish"))

                Case "Unknown"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Unk"))

                Case "Arabic"

                    listitem.SubItems.Add(vue_triee2(ligne)("TeamName_Arabic"))

            End Select

            ListView11.Items.Add(listitem)

        Next


    End Sub

#End Region

End Class

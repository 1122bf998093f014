''' <summary>
''' Marks the sorted column of a ListView: its header text ends with an arrow up when Sorting is
''' Ascending and down when Descending. The mark leaves the column sorted before, and
''' previouslySortedColumn takes the new column so the next call knows which header to clear.
''' </summary>
Module LVSort

    Private ReadOnly Fleche_Haut As String = " " & ChrW(&H25B2)
    Private ReadOnly Fleche_Bas As String = " " & ChrW(&H25BC)

    Private Function Sans_Fleche(ByVal texte As String) As String
        If texte.EndsWith(Fleche_Haut) OrElse texte.EndsWith(Fleche_Bas) Then Return texte.Substring(0, texte.Length - 2)
        Return texte
    End Function

    Public Sub SetSortIcons(ByVal listView As ListView, ByRef previouslySortedColumn As Integer, ByVal newSortColumn As Integer)
        If previouslySortedColumn >= 0 AndAlso previouslySortedColumn < listView.Columns.Count Then
            listView.Columns(previouslySortedColumn).Text = Sans_Fleche(listView.Columns(previouslySortedColumn).Text)
        End If

        Dim colonne As ColumnHeader = listView.Columns(newSortColumn)
        Select Case listView.Sorting
            Case SortOrder.Ascending
                colonne.Text = Sans_Fleche(colonne.Text) & Fleche_Haut
            Case SortOrder.Descending
                colonne.Text = Sans_Fleche(colonne.Text) & Fleche_Bas
            Case Else
                colonne.Text = Sans_Fleche(colonne.Text)
        End Select

        previouslySortedColumn = newSortColumn
    End Sub

End Module

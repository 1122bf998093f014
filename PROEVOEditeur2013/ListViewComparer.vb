''' <summary>
''' Orders the items of a ListView on the text of column SortColumn, in the order held by the
''' ListView's Sorting. Two texts that both read as numbers compare as numbers, so "9" comes before
''' "10"; other texts compare alphabetically, whatever their case.
''' </summary>
Public Class ListViewComparer
    Implements IComparer

    Public SortColumn As Integer

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim item_x As ListViewItem = CType(x, ListViewItem)
        Dim item_y As ListViewItem = CType(y, ListViewItem)
        Dim texte_x As String = If(SortColumn < item_x.SubItems.Count, item_x.SubItems(SortColumn).Text, "")
        Dim texte_y As String = If(SortColumn < item_y.SubItems.Count, item_y.SubItems(SortColumn).Text, "")

        Dim nombre_x, nombre_y As Double
        Dim resultat As Integer
        If Double.TryParse(texte_x, nombre_x) AndAlso Double.TryParse(texte_y, nombre_y) Then
            resultat = nombre_x.CompareTo(nombre_y)
        Else
            resultat = String.Compare(texte_x, texte_y, StringComparison.CurrentCultureIgnoreCase)
        End If

        If item_x.ListView IsNot Nothing AndAlso item_x.ListView.Sorting = SortOrder.Descending Then
            resultat = -resultat
        End If
        Return resultat
    End Function

End Class

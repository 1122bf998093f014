Imports PES2013Lib.Data_2013
Imports PESLib.Player

Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Boots"

    Private Sub ComboBox_GE_Others_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_GE_Others.SelectedIndexChanged
        ' Each branch clears the list before refilling it, so earlier choices never mix in.
        ' SelectedIndex -1 matches no case and leaves the list unchanged.
        Select Case ComboBox_GE_Others.SelectedIndex
            Case 0
                ComboBox_Boots_Nationality.Items.Clear()
                ComboBox_Boots_Nationality.Items.Add("1")
                ComboBox_Boots_Nationality.Items.Add("2")
                ComboBox_Boots_Nationality.Items.Add("3")
                ComboBox_Boots_Nationality.Items.Add("4")
                ComboBox_Boots_Nationality.SelectedIndex = 0
            Case 1
                ComboBox_Boots_Nationality.Items.Clear()
                ComboBox_Boots_Nationality.Items.Add("A")
                ComboBox_Boots_Nationality.Items.Add("B")
                ComboBox_Boots_Nationality.Items.Add("C")
                ComboBox_Boots_Nationality.Items.Add("A ==> B")
                ComboBox_Boots_Nationality.Items.Add("A ==> C")
                ComboBox_Boots_Nationality.Items.Add("B ==> A")
                ComboBox_Boots_Nationality.Items.Add("B ==> C")
                ComboBox_Boots_Nationality.Items.Add("C ==> A")
                ComboBox_Boots_Nationality.Items.Add("C ==> B")
                ComboBox_Boots_Nationality.SelectedIndex = 0
            Case 2
                ComboBox_Boots_Nationality.Items.Clear()
                For i As Integer = 0 To Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.Count - 1
                    ComboBox_Boots_Nationality.Items.Add(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(i)("Nom"))
                Next
                ' Added after every boot name, so boot items keep table row order and this entry
                ' sits at index Rows.Count.
                ComboBox_Boots_Nationality.Items.Add("Assign Randomly Boots")
                ' Index 1 needs at least one boot row; with an empty table only the random entry
                ' exists and this assignment throws.
                ComboBox_Boots_Nationality.SelectedIndex = 1
            Case 3
                ComboBox_Boots_Nationality.Items.Clear()
                ' Bounded by the constant rather than the table's row count, so the table must
                ' hold at least that many rows or Rows(i) throws.
                For i As Integer = 0 To Parametres_2013.NB_Nationalities_DB_2013 - 1
                    ComboBox_Boots_Nationality.Items.Add(Parametres_Generaux.Main_Form.Table_Nationalites_2013.Rows(i)("Name_English"))
                Next
                ' Needs NB_Nationalities_DB_2013 of at least 19, or this assignment throws.
                ComboBox_Boots_Nationality.SelectedIndex = 18
            Case 4
                ComboBox_Boots_Nationality.Items.Clear()
                ComboBox_Boots_Nationality.Items.Add("Only Offensive")
                ComboBox_Boots_Nationality.Items.Add("Offensive")
                ComboBox_Boots_Nationality.Items.Add("Balanced")
                ComboBox_Boots_Nationality.Items.Add("Defensive")
                ComboBox_Boots_Nationality.Items.Add("Only Defensive")
                ComboBox_Boots_Nationality.SelectedIndex = 0
            Case 5
                ComboBox_Boots_Nationality.Items.Clear()
                ComboBox_Boots_Nationality.Items.Add("Evaluate with Stats only for players with 0")
                ComboBox_Boots_Nationality.Items.Add("Evaluate with Stats for all players")
                ComboBox_Boots_Nationality.SelectedIndex = 0
        End Select
    End Sub

#End Region

End Class

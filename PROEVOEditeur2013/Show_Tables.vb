''' <summary>
''' Shows a DataTable in DataGridView1: the list holds the tables of Main's 2013 data sets, and other
''' forms also put their own table or view in the grid.
''' </summary>
Public Class Show_Tables

    Private Sub Show_Tables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox_Tables.Items.Clear()
        For Each Donnees As DataSet In {Main_Form.DataSet_OF_2013, Main_Form.DataSet_OF2_2013, Main_Form.DataSet_Divers}
            For Each Table As DataTable In Donnees.Tables
                ComboBox_Tables.Items.Add(Table)
            Next
        Next
    End Sub

    Private Sub ComboBox_Tables_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Tables.SelectedIndexChanged
        DataGridView1.DataSource = ComboBox_Tables.SelectedItem
    End Sub

End Class

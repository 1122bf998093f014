''' <summary>
''' Overview of the loaded data: the edit mode and versions, then each table of Main's 2013 data set
''' with its number of rows and columns.
''' </summary>
Public Class Table_Overview

    Private Sub Table_Overview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Mode : " & EDIT_MODE & "   |   Game version : " & Version_Game_OF & "   |   DLC version : " & Version_DLC_OF

        Dim Overview As New DataTable
        Overview.Columns.Add("Table", GetType(String))
        Overview.Columns.Add("Rows", GetType(Integer))
        Overview.Columns.Add("Columns", GetType(Integer))
        For Each Table As DataTable In Main_Form.DataSet_OF_2013.Tables
            Overview.Rows.Add(Table.TableName, Table.Rows.Count, Table.Columns.Count)
        Next
        DataGridView1.DataSource = Overview
    End Sub

End Class

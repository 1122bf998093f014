' On load, the form is maximized, both nationality pickers are filled from Main_Form's nationality
' table, and ToolStripComboBox1 is set to its first entry. Both pickers are rebuilt from the same
' rows in the same order, so a position in either list is a row position in the table.
Imports Be.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports PES2013Lib
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Math

Partial Public Class PES_DB_2013_Form
    Inherits System.Windows.Forms.Form

    Protected WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader


#Region "Update Base de données Joueur"

    Private Sub PES_DB_2013_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        Charger_ComboBox_Player_Nationality()
        ' ToolStripComboBox1 must already hold at least one item, because setting index 0 on an
        ' empty list raises an exception.
        ToolStripComboBox1.SelectedIndex = 0
    End Sub

#End Region


#Region "Chargement du combobox des nationalités (joueur)"

    'Fiche :
    'Charger_ComboBox_Player_Nationality ; Sub de chargement des nationalités dans le combobox

    'Le chargement de nationalites dans le combobox nationalité du joueur !
    Public Sub Charger_ComboBox_Player_Nationality()
        ' Clearing both lists first lets the sub be called again without duplicating entries.
        ImageComboBox_Nationality_Player.Properties.Items.Clear()
        ToolStripComboBox2.Items.Clear()

        For i As Integer = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1
            Dim CurrentItem As ImageComboBoxItem = New ImageComboBoxItem()

            ' Image, value and row share the index, so table row 3 shows flag image 3 and returns
            ' value 3.
            CurrentItem.ImageIndex = i
            CurrentItem.Description = Main_Form.Table_Nationalites_2013.Rows(i)("Name_English").ToString()
            CurrentItem.Value = i   'Cela correspond à l'ID du flag dans le tableau
            ImageComboBox_Nationality_Player.Properties.Items.Add(CurrentItem)

            ' The same name goes into ToolStripComboBox2, so index k there also maps to table row
            ' k.
            ToolStripComboBox2.Items.Add(Main_Form.Table_Nationalites_2013.Rows(i)("Name_English").ToString())

        Next i
    End Sub


#End Region


End Class

' Shows the chant settings of the team selected in the main form. Both lookups start from the team
' ID in the row of Main_Form.Table_Teams_2013 at Current_Team_Index. Find_Index_Team or
' Find_Index_Team_Chants then maps that ID to a row index, or returns an empty string when no row
' matches. On load, the slot controls are filled first, then Afficher_Chants_Maps_by_Slots runs,
' and last the group caption is set to the team's name.
Partial Public Class Chants_Relink_DB
    Inherits System.Windows.Forms.Form

    Private Sub ChantsRelink_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "PEES | Chants Relink " & Chants_Relink_Version

        Afficher_Chants_Slots()
        Afficher_Chants_Maps_by_Slots()

        ' Find_Index_Team is called twice. The first call is compared as a string, and an empty
        ' result leaves the caption unchanged. The second call's result is converted implicitly to
        ' Integer.
        Dim current_team_id As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
        If Find_Index_Team(current_team_id) <> "" Then
            Dim current_index_in_db As Integer = Find_Index_Team(current_team_id)

            ' The name comes from the row found by ID, not from the row at Current_Team_Index.
            Me.GroupControl1.Text = Main_Form.Table_Teams_2013.Rows(current_index_in_db).Item("Teamname1").ToString
        End If

    End Sub


    Private Sub Afficher_Chants_Slots()
        Dim current_team_id As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
        ' When the team has no chants row, every control keeps its current value.
        If Find_Index_Team_Chants(current_team_id) <> "" Then
            Dim current_index_in_db As Integer = Find_Index_Team_Chants(current_team_id)


            ' NumericUpDown.Value throws if a stored cell falls outside the control's Minimum and
            ' Maximum.
            Me.NumericUpDown_Chants_Slot_0.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_0")
            Me.NumericUpDown_Chants_Slot_1.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_1")
            Me.NumericUpDown_Chants_Slot_2.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_2")
            Me.NumericUpDown_Chants_Slot_3.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_3")
            Me.NumericUpDown_Chants_Slot_4.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_4")
            Me.NumericUpDown_Chants_Slot_5.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_5")
            Me.NumericUpDown_Chants_Slot_6.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_6")
            Me.NumericUpDown_Chants_Slot_7.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_7")


            ' SelectedIndex throws unless the stored value is -1 or a valid item index.
            Me.ComboBox_Chants_Slot_0.SelectedIndex = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_0_img")
            Me.ComboBox_Chants_Slot_1.SelectedIndex = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_1_img")
            Me.ComboBox_Chants_Slot_2.SelectedIndex = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_2_img")
            Me.ComboBox_Chants_Slot_3.SelectedIndex = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_3_img")
            Me.ComboBox_Chants_Slot_4.SelectedIndex = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_4_img")
            Me.ComboBox_Chants_Slot_5.SelectedIndex = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_5_img")
            Me.ComboBox_Chants_Slot_6.SelectedIndex = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_6_img")
            Me.ComboBox_Chants_Slot_7.SelectedIndex = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Slot_7_img")
            ' All eight slots are filled whatever Nb_Slots holds.
            Me.NumericUpDown_Nb_Slots.Value = Main_Form.Table_Chants_2013.Rows(current_index_in_db).Item("Nb_Slots")
        End If
    End Sub
End Class

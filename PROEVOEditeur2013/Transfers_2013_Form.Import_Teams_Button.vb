' Copies team data from selected OF1 teams onto matching OF2 teams when the 2013 import button is
' clicked. In range mode, both team tables are sorted by Order_Base, and the nth OF1 team in the
' range is paired with the nth OF2 team from the OF2 start index. In single mode, the OF1 list
' selection is paired with the OF2 combo selection. For each pair, both teams are loaded into
' their temporary formation tables before the data import runs. After all imports,
' Players_2013_Form.FindPlayerInTeamAndClub is called once.
Imports System
Imports System.util
Imports System.Math
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices

Imports Microsoft.VisualBasic
Imports Microsoft.Office

Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Reflection.Missing

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting

Imports Be.Windows.Forms

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Import data 2013"
#End Region

#Region "2013 renaming"

#End Region

#Region "Import teams datas"
    Private Sub Button_Import_Teams_Datas_2013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Import_Teams_Datas_OF2013.Click
        ' IMPORTER LES DONNEES DES EQUIPES

        If RadioButton_Multi_Teams_OF2013.Checked = True Then
            'Case Teams are chose by NUD
            Main_Form.ToolStripProgressBar1.Minimum = 0
            Main_Form.ToolStripProgressBar1.Value = 0
            ' The three NUD values are positions in the Order_Base-sorted views, not team Index
            ' values.
            Dim First_Index_OF2 As Integer = CInt(NUD_First_Index_OF2_2013.Value)
            Dim First_Index_OF1 As Integer = CInt(NUD_First_Index_OF1_2013.Value)
            Dim Last_Index_OF1 As Integer = CInt(NUD_Last_Index_OF1_2013.Value)

            'Filters
            Dim vue_triee_Teams_OF1_2013 As New DataView
            vue_triee_Teams_OF1_2013.Table = Main_Form.Table_Teams_2013
            ' Sorting both views the same way makes a position mean the same team order in OF1 and
            ' OF2.
            vue_triee_Teams_OF1_2013.Sort = "Order_Base ASC"
            Dim dvTeam_OF2 As New DataView
            dvTeam_OF2.Table = Main_Form.Table_Teams_2013_OF2
            dvTeam_OF2.Sort = "Order_Base ASC"

            ' The check rejects a range whose last OF2 position falls past the view. For example,
            ' OF1 2..5 with OF2 start 10 needs OF2 positions 10..13, so 13 >= 12 fails if OF2 has
            ' 12 teams. If the last index is below the first, the check is skipped and the loop
            ' does not run.
            If Last_Index_OF1 >= First_Index_OF1 AndAlso First_Index_OF2 + (Last_Index_OF1 - First_Index_OF1) >= dvTeam_OF2.Count Then
                MsgBox("The OF2 range goes past the last OF2 team")
                Exit Sub
            End If
            For i As Integer = First_Index_OF1 To Last_Index_OF1
                ' The bar maximum is the number of teams to import, such as 4 for positions 2..5.
                Main_Form.ToolStripProgressBar1.Maximum = Last_Index_OF1 - First_Index_OF1 + 1
                ' The Index column of the sorted row is the team key passed to the loaders and the
                ' import.
                Dim Index_Equipe_OF1 As Integer = vue_triee_Teams_OF1_2013(i).Item("Index")
                ChargerTeamdansTableFormationTMPOF1_2013(Index_Equipe_OF1)
                ' The OF2 range is checked against the view's end before the loop starts.
                Dim Index_Equipe_OF2 As Integer = dvTeam_OF2(First_Index_OF2).Item("Index")
                ChargerTeamdansTableFormationTMP_OF2_2013(Index_Equipe_OF2)
                ' The import runs only after both temporary formation tables hold the current
                ' pair.
                Import_datas_teams_OF2_2013(Index_Equipe_OF1, Index_Equipe_OF2)
                ' This moves the OF2 position forward in step with i, keeping the pairs aligned.
                First_Index_OF2 = First_Index_OF2 + 1

                Main_Form.ToolStripProgressBar1.PerformStep()
            Next i
            ' Player links are refreshed once, after every pair has been imported.
            Players_2013_Form.FindPlayerInTeamAndClub()
            MsgBox("Import success !")

        ElseIf RadioButton_Sel_Team_OF2013.Checked = True Then
            'Case Only a team is selected
            If ListBox_Teams_OF1_2013.SelectedIndex >= 0 And ComboBox1_OF2013.SelectedIndex = 3 Then
                Dim j As Integer = ComboBox_Filter_OF1_2013.SelectedIndex
                Dim i As Integer = ListBox_Teams_OF1_2013.SelectedIndex
                ' The list box position is used directly as a position in the sorted OF1 view.
                Dim Index_Equipe_OF1 As Integer = vue_triee_Teams_OF1_2013(i).Item("Index")
                ChargerTeamdansTableFormationTMPOF1_2013(Index_Equipe_OF1)
                Dim Index_Equipe_OF2 As Integer = dvTeam(ComboSelec_OF2013.SelectedIndex).Item("Index")
                ChargerTeamdansTableFormationTMP_OF2_2013(Index_Equipe_OF2)
                Import_datas_teams_OF2_2013(Index_Equipe_OF1, Index_Equipe_OF2)
                Players_2013_Form.FindPlayerInTeamAndClub()
                MsgBox("Import success !")
            ElseIf ListBox_Teams_OF1_2013.SelectedIndex < 0 And ComboBox1_OF2013.SelectedIndex = 3 Then
                MsgBox("You have to select a team in OF1")
            ElseIf ListBox_Teams_OF1_2013.SelectedIndex >= 0 And ComboBox1_OF2013.SelectedIndex <> 3 Then
                MsgBox("You must filter by Teams in OF2")
            Else
                ' This branch is reached when no OF1 team is selected and the OF2 filter is not 3.
                MsgBox("You must filter by Teams in OF1 and in OF2")
            End If
        End If 'Radio Button
    End Sub

#End Region

End Class

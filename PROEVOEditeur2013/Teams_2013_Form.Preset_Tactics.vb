' Shows one of four stored preset-tactic slots for a team and recolors bitmaps by exact RGB match.
' Each Afficher_Preset_Tactics_N method first draws player positions for slot N, then turns the
' team row index into a team ID and a formation row index. It then copies that row's slot-N
' columns into ComboBox_Tactics and TrackBar1 to TrackBar7. Setting the combo box raises its
' SelectedIndexChanged handler, which copies the chosen item's text into
' LabelControl_Preset_Tactics. Replace_Colors edits a bitmap pixel by pixel, and essai uses it to
' tint an icon.
Imports System.Data.oledb
Imports System.Reflection.BindingFlags
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Resources
Imports System.Runtime.InteropServices.Marshal
Imports Be.Windows.Forms


Partial Public Class Teams_2013_Form

    Inherits System.Windows.Forms.Form

#Region " Preset Tactics "

    ''' <summary>
    ''' SI4 is a row index into Table_Teams_2013, not a team ID. Player positions are drawn even
    ''' when no formation row matches the team.
    ''' </summary>
    Private Sub Afficher_Preset_Tactics_1(ByVal SI4 As Integer)
        AfficherPositionJoueur_PT1(SI4)
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' An empty string from Find_Index_Formation means the team has no formation row, so every
        ' control keeps its current value. The lookup runs again on the next line, and its string
        ' result is converted to Integer.
        If Find_Index_Formation(ID_Team) <> "" Then
            Dim Formation_ID As Integer = Find_Index_Formation(ID_Team)
            ' This assignment fires ComboBox_Tactics_SelectedIndexChanged, which refreshes the
            ' label. A stored value outside the combo box's item range throws.
            ComboBox_Tactics.SelectedIndex = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Preset_Tactics_1")
            ' TrackBar.Value throws ArgumentOutOfRangeException if the stored number is outside
            ' the bar's Minimum to Maximum range.
            TrackBar1.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Player_Support_PT1")
            TrackBar2.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Support_Range_PT1")
            TrackBar3.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Position_Switch_PT1")
            TrackBar4.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Attacking_Style_PT1")
            TrackBar5.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Pressing_PT1")
            TrackBar6.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Defensive_Line_PT1")
            TrackBar7.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Compactness_PT1")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as slot 1, but it draws positions through AfficherPositionJoueur_PT2 and reads
    ''' the columns ending in PT2.
    ''' </summary>
    Private Sub Afficher_Preset_Tactics_2(ByVal SI4 As Integer)
        AfficherPositionJoueur_PT2(SI4)
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        If Find_Index_Formation(ID_Team) <> "" Then
            Dim Formation_ID As Integer = Find_Index_Formation(ID_Team)
            ComboBox_Tactics.SelectedIndex = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Preset_Tactics_2")
            TrackBar1.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Player_Support_PT2")
            TrackBar2.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Support_Range_PT2")
            TrackBar3.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Position_Switch_PT2")
            TrackBar4.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Attacking_Style_PT2")
            TrackBar5.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Pressing_PT2")
            TrackBar6.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Defensive_Line_PT2")
            TrackBar7.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Compactness_PT2")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as slot 1, using AfficherPositionJoueur_PT3 and the PT3 columns.
    ''' </summary>
    Private Sub Afficher_Preset_Tactics_3(ByVal SI4 As Integer)
        AfficherPositionJoueur_PT3(SI4)
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        If Find_Index_Formation(ID_Team) <> "" Then
            Dim Formation_ID As Integer = Find_Index_Formation(ID_Team)
            ComboBox_Tactics.SelectedIndex = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Preset_Tactics_3")
            TrackBar1.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Player_Support_PT3")
            TrackBar2.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Support_Range_PT3")
            TrackBar3.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Position_Switch_PT3")
            TrackBar4.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Attacking_Style_PT3")
            TrackBar5.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Pressing_PT3")
            TrackBar6.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Defensive_Line_PT3")
            TrackBar7.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Compactness_PT3")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as slot 1, using AfficherPositionJoueur_PT4 and the PT4 columns.
    ''' </summary>
    Private Sub Afficher_Preset_Tactics_4(ByVal SI4 As Integer)
        AfficherPositionJoueur_PT4(SI4)
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        If Find_Index_Formation(ID_Team) <> "" Then
            Dim Formation_ID As Integer = Find_Index_Formation(ID_Team)
            ComboBox_Tactics.SelectedIndex = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Preset_Tactics_4")
            TrackBar1.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Player_Support_PT4")
            TrackBar2.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Support_Range_PT4")
            TrackBar3.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Position_Switch_PT4")
            TrackBar4.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Attacking_Style_PT4")
            TrackBar5.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Pressing_PT4")
            TrackBar6.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Defensive_Line_PT4")
            TrackBar7.Value = Main_Form.Table_Formations_2013.Rows(Formation_ID).Item("Compactness_PT4")
        End If
    End Sub


    Private Sub ComboBox_Tactics_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Tactics.SelectedIndexChanged
        Select Case ComboBox_Tactics.SelectedIndex
            Case 0

            Case 1

            Case 2

            Case 3

            Case 4

            Case 5
        End Select
        ' Runs for every index change, including the ones caused by the Afficher methods, so the
        ' label always follows the combo box.
        LabelControl_Preset_Tactics.Text = ComboBox_Tactics.SelectedItem
    End Sub

#End Region


    Private Sub essai()
        ' Every pixel whose RGB is exactly 215,215,215 becomes 123,16,16. Color.FromArgb with
        ' three arguments gives full opacity.
        LabelControl_GK.Appearance.Image = Replace_Colors(My.Resources.Form_icon0, Color.FromArgb(215, 215, 215), Color.FromArgb(123, 16, 16))
    End Sub

    ' - Remplacer une couleur par une autre - 
    Public Shared Function Replace_Colors(ByRef bmp As Bitmap, ByRef cSource As Color, ByRef cDest As Color) As Bitmap
        Dim cCompareColor As Color
        Dim nX As Integer
        Dim nY As Integer
        For nY = 0 To bmp.Height - 1
            For nX = 0 To bmp.Width - 1
                cCompareColor = bmp.GetPixel(nX, nY)
                ' Only R, G and B are compared, and alpha is ignored. For example, a fully
                ' transparent pixel stored as 215,215,215 still matches and is replaced with
                ' cDest's opaque color.
                If cCompareColor.R = cSource.R And cCompareColor.G = cSource.G And cCompareColor.B = cSource.B Then
                    bmp.SetPixel(nX, nY, cDest)
                End If
            Next
        Next
        ' The same Bitmap object that was passed in is returned, already changed in place. No copy
        ' is made.
        Return bmp
    End Function

End Class

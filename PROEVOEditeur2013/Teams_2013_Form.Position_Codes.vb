' Turns a numeric player position code into its abbreviation and selects that text in
' ComboBoxPosition, with ranges of codes sharing one abbreviation.
Imports checksum
Imports Be.Windows.Forms
Imports Microsoft.Win32
Imports System.Media.SystemSounds
Imports System.ServiceProcess
Imports System.Math
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Function"
    '***********************************************************************
    Private Sub AfficherPlayerPosition(ByVal Value As Integer)
        ' Codes with no matching case, such as 5 or anything above 40, make no assignment, so the
        ' combo box keeps its previous selection.
        Select Case Value
            Case 0
                ComboBoxPosition.SelectedItem = "GK"
            ' Code 4 alone gives SW, while these five codes give CB; code 7, for example, selects
            ' CB.
            Case 1, 2, 3, 6, 7
                ComboBoxPosition.SelectedItem = "CB"
            Case 4
                ComboBoxPosition.SelectedItem = "SW"
            Case 8
                ComboBoxPosition.SelectedItem = "LB"
            Case 9
                ComboBoxPosition.SelectedItem = "RB"

            ' The bands starting at 10, 17 and 24 each use five central codes followed by one left
            ' and one right code; for example, 22 gives LMF.
            Case 10, 11, 12, 13, 14
                ComboBoxPosition.SelectedItem = "DMF"
            Case 15
                ComboBoxPosition.SelectedItem = "LWB"
            Case 16
                ComboBoxPosition.SelectedItem = "RWB"
            Case 17, 18, 19, 20, 21
                ComboBoxPosition.SelectedItem = "CMF"
            Case 22
                ComboBoxPosition.SelectedItem = "LMF"
            Case 23
                ComboBoxPosition.SelectedItem = "RMF"

            Case 24, 25, 26, 27, 28
                ComboBoxPosition.SelectedItem = "AMF"
            Case 29
                ComboBoxPosition.SelectedItem = "LWF"
            Case 30
                ComboBoxPosition.SelectedItem = "RWF"

            ' SS and CF have no side variants.
            Case 31, 32, 33, 34, 35
                ComboBoxPosition.SelectedItem = "SS"

            Case 36, 37, 38, 39, 40
                ComboBoxPosition.SelectedItem = "CF"


        End Select
    End Sub
#End Region

End Class

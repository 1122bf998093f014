' Writes a team's edited lineup back into the shared roster data. The player IDs come from the
' temporary formation table in Main_Form, row by row, and go into rost13, which is bound to the
' team's byte array in rosters_OF2013. That array is then block-copied into
' Rosters_Numbers_Data_OF2013 at the team's slot.
Imports DevExpress.XtraEditors
Imports System.Math
Imports DevExpress.XtraEditors.Controls
Imports System.Windows.Forms
Imports VF_Button
Imports System.Reflection.Emit

Partial Public Class Transfers_2013_Form
    Inherits Form

#Region "Actions de Sauvegarde"

    ''' <summary>
    ''' SI4 is a row index into Main_Form.Table_Teams_2013, not a team ID.
    ''' </summary>
    Private Sub SaveTeamdansTableFormationTmpOF1_2013(ByVal SI4 As Integer)

        Dim TeamIDtmp As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' Find_Index_Rosters returns a string, and an empty result means the team has no roster
        ' entry, so nothing is written for it.
        If Find_Index_Rosters(TeamIDtmp) <> "" Then
            ' The lookup runs a second time here, and its string result is converted to the
            ' Integer index into rosters_OF2013.
            Dim IndexRostertmp As Integer = Find_Index_Rosters(TeamIDtmp)
            ' Binding rost13 to this team's array must come before the Pl assignments below, so
            ' they target this roster.
            rost13.RosterData = rosters_OF2013(IndexRostertmp)
            ' Rows 0 to 31 map in order to slots Pl1 to Pl32, so the formation table needs at
            ' least 32 rows or the row access fails.
            rost13.Pl1 = Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("IDJoueur")
            rost13.Pl2 = Main_Form.TableFormationTmpOF1_2013.Rows(1).Item("IDJoueur")
            rost13.Pl3 = Main_Form.TableFormationTmpOF1_2013.Rows(2).Item("IDJoueur")
            rost13.Pl4 = Main_Form.TableFormationTmpOF1_2013.Rows(3).Item("IDJoueur")
            rost13.Pl5 = Main_Form.TableFormationTmpOF1_2013.Rows(4).Item("IDJoueur")
            rost13.Pl6 = Main_Form.TableFormationTmpOF1_2013.Rows(5).Item("IDJoueur")
            rost13.Pl7 = Main_Form.TableFormationTmpOF1_2013.Rows(6).Item("IDJoueur")
            rost13.Pl8 = Main_Form.TableFormationTmpOF1_2013.Rows(7).Item("IDJoueur")
            rost13.Pl9 = Main_Form.TableFormationTmpOF1_2013.Rows(8).Item("IDJoueur")
            rost13.Pl10 = Main_Form.TableFormationTmpOF1_2013.Rows(9).Item("IDJoueur")
            rost13.Pl11 = Main_Form.TableFormationTmpOF1_2013.Rows(10).Item("IDJoueur")
            rost13.Pl12 = Main_Form.TableFormationTmpOF1_2013.Rows(11).Item("IDJoueur")
            rost13.Pl13 = Main_Form.TableFormationTmpOF1_2013.Rows(12).Item("IDJoueur")
            rost13.Pl14 = Main_Form.TableFormationTmpOF1_2013.Rows(13).Item("IDJoueur")
            rost13.Pl15 = Main_Form.TableFormationTmpOF1_2013.Rows(14).Item("IDJoueur")
            rost13.Pl16 = Main_Form.TableFormationTmpOF1_2013.Rows(15).Item("IDJoueur")
            rost13.Pl17 = Main_Form.TableFormationTmpOF1_2013.Rows(16).Item("IDJoueur")
            rost13.Pl18 = Main_Form.TableFormationTmpOF1_2013.Rows(17).Item("IDJoueur")
            rost13.Pl19 = Main_Form.TableFormationTmpOF1_2013.Rows(18).Item("IDJoueur")
            rost13.Pl20 = Main_Form.TableFormationTmpOF1_2013.Rows(19).Item("IDJoueur")
            rost13.Pl21 = Main_Form.TableFormationTmpOF1_2013.Rows(20).Item("IDJoueur")
            rost13.Pl22 = Main_Form.TableFormationTmpOF1_2013.Rows(21).Item("IDJoueur")
            rost13.Pl23 = Main_Form.TableFormationTmpOF1_2013.Rows(22).Item("IDJoueur")
            rost13.Pl24 = Main_Form.TableFormationTmpOF1_2013.Rows(23).Item("IDJoueur")
            rost13.Pl25 = Main_Form.TableFormationTmpOF1_2013.Rows(24).Item("IDJoueur")
            rost13.Pl26 = Main_Form.TableFormationTmpOF1_2013.Rows(25).Item("IDJoueur")
            rost13.Pl27 = Main_Form.TableFormationTmpOF1_2013.Rows(26).Item("IDJoueur")
            rost13.Pl28 = Main_Form.TableFormationTmpOF1_2013.Rows(27).Item("IDJoueur")
            rost13.Pl29 = Main_Form.TableFormationTmpOF1_2013.Rows(28).Item("IDJoueur")
            rost13.Pl30 = Main_Form.TableFormationTmpOF1_2013.Rows(29).Item("IDJoueur")
            rost13.Pl31 = Main_Form.TableFormationTmpOF1_2013.Rows(30).Item("IDJoueur")
            rost13.Pl32 = Main_Form.TableFormationTmpOF1_2013.Rows(31).Item("IDJoueur")
            ' The offset is a fixed header length plus one stride per roster index. With, say, a
            ' header of 100, a stride of 64 and index 3, the copy starts at 100 + 64*3 = 292.
            System.Buffer.BlockCopy(rosters_OF2013(IndexRostertmp), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * IndexRostertmp, Data_Rosters_Lenght_2013)
        End If


    End Sub


#End Region


End Class

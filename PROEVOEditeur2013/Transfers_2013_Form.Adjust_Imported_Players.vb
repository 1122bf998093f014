' Matches the number of filled slots in the OF1 temporary formation table to the number in the OF2
' table, using blank or '[Added Player]' entries from Table_Players_2013 as filler. Both methods
' count filled slots as rows with IDJoueur above zero and take free players in name order. They
' write Index and IDJoueur into rows 0 to 31 of the OF1 table, so that table needs at least 32
' rows. Ajuster_Nb_players_2013_Team_OF1 keeps the current OF1 players and only tops up or trims
' the tail, while Remplir_Nouveaux_Joueurs_2013_Team_OF1 overwrites every OF1 slot.
Imports System.Data
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports Be.Windows.Forms

Partial Public Class Transfers_2013_Form
    Inherits Form

    Private Sub Ajuster_Nb_players_2013_Team_OF1()

        Dim Diff As Object

        Dim view_joueurs_2013OF2 As New DataView(Main_Form.TableFormationTmp_OF2_2013)
        view_joueurs_2013OF2.RowFilter = "IDJoueur > 0"

        Dim view_joueurs_2013OF1 As DataView
        Dim Num_Free_Players_2013, Num_Joueurs_2013Of1 As Integer

        Dim Num_Joueurs_2013OF2 As Integer = view_joueurs_2013OF2.Count

        view_joueurs_2013OF1 = New DataView(Main_Form.TableFormationTmpOF1_2013)
        view_joueurs_2013OF1.RowFilter = "IDJoueur > 0"

        Num_Joueurs_2013Of1 = view_joueurs_2013OF1.Count

        Dim view_Joueurs_2013_Libres As New DataView(Main_Form.Table_Players_2013)
        view_Joueurs_2013_Libres.Sort = "Nom ASC"
        ' Free players have a positive ID other than 4294967295 and a blank or '[Added Player]'
        ' name, and sorting by name fixes which ones are taken first.
        view_Joueurs_2013_Libres.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and (Nom = ' ' or Nom = '[Added Player]')"

        Num_Free_Players_2013 = view_Joueurs_2013_Libres.Count

        Diff = Num_Joueurs_2013OF2 - Num_Joueurs_2013Of1

        If Num_Free_Players_2013 = 0 Then
            MessageBox.Show("You don't have enought free players to make this operation !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If


        ' Rows 0 to Num_Joueurs_2013Of1 - 1 are treated as the existing players. If OF1 has 20 and
        ' OF2 has 23, rows 20 to 22 get free players 0 to 2. If OF1 has 25 and OF2 has 23, rows 23
        ' to 31 are zeroed. Equal counts leave the table untouched.
        For i As Integer = 0 To 31

            If Num_Joueurs_2013Of1 < Num_Joueurs_2013OF2 Then

                If i > Num_Joueurs_2013Of1 - 1 And i <= Num_Joueurs_2013OF2 - 1 Then
                    Main_Form.TableFormationTmpOF1_2013.Rows(i)("Index") = view_Joueurs_2013_Libres(i - Num_Joueurs_2013Of1)("Index")
                    Main_Form.TableFormationTmpOF1_2013.Rows(i)("IDJoueur") = view_Joueurs_2013_Libres(i - Num_Joueurs_2013Of1)("PlayerID")
                End If

            ElseIf Num_Joueurs_2013Of1 > Num_Joueurs_2013OF2 Then

                If i > Num_Joueurs_2013OF2 - 1 Then
                    Main_Form.TableFormationTmpOF1_2013.Rows(i)("Index") = 0
                    Main_Form.TableFormationTmpOF1_2013.Rows(i)("IDJoueur") = 0
                End If

            End If


        Next

    End Sub

    Private Sub Remplir_Nouveaux_Joueurs_2013_Team_OF1()

        Dim view_joueurs_2013OF2 As New DataView(Main_Form.TableFormationTmp_OF2_2013)
        view_joueurs_2013OF2.RowFilter = "IDJoueur > 0"

        Dim Num_Free_Players_2013 As Integer

        Dim Num_Joueurs_2013OF2 As Integer = view_joueurs_2013OF2.Count

        Dim view_Joueurs_2013_Libres As New DataView(Main_Form.Table_Players_2013)
        view_Joueurs_2013_Libres.Sort = "Nom ASC"
        view_Joueurs_2013_Libres.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and (Nom = ' ' or Nom = '[Added Player]')"

        Num_Free_Players_2013 = view_Joueurs_2013_Libres.Count

        If Num_Free_Players_2013 = 0 Then
            MessageBox.Show("You don't have enought free players_OF2013 to make this operation !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        ElseIf Num_Free_Players_2013 < Num_Joueurs_2013OF2 Then
            MessageBox.Show("You don't have enought free players_OF2013 to make this operation !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If


        ' If OF2 has 23 players, rows 0 to 22 take the first 23 free players by name and rows 23
        ' to 31 are set to 0.
        For i As Integer = 0 To 31

            If i < Num_Joueurs_2013OF2 Then
                Main_Form.TableFormationTmpOF1_2013.Rows(i)("Index") = view_Joueurs_2013_Libres(i)("Index")
                Main_Form.TableFormationTmpOF1_2013.Rows(i)("IDJoueur") = view_Joueurs_2013_Libres(i)("PlayerID")
            Else
                Main_Form.TableFormationTmpOF1_2013.Rows(i)("Index") = 0
                Main_Form.TableFormationTmpOF1_2013.Rows(i)("IDJoueur") = 0
            End If

        Next

    End Sub

End Class

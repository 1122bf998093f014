Imports System.Runtime.InteropServices
Imports PES2013Lib.ConstantesPES2013
Imports PES2013Lib.PlayerPES2013
Imports PES2013Lib.FieldPositionPES2013
Imports PES2013Lib.FormationBeginningPES2013

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the player at row Selected_player of TableFormation and edits the table in place. A
    ''' starter (rows 0 to 10) is replaced by a bench player of the same position, or else of the
    ''' first position in a fixed fallback list that has one. That bench slot is then emptied. A
    ''' bench player is simply removed. Selected_Team decides which shirt number column is copied.
    ''' </summary>
    Private Sub autosub(ByVal TableFormation As DataTable, ByVal Selected_player As Integer, ByVal Selected_Team As Integer)

        Dim IDLigne As Integer
        Dim dvFiltre As DataView
        Dim nbrrows As Integer
        Dim Remp_IndexJoueurGarde As Integer
        Dim Remp_IDJoueur As Integer
        Dim Remp_IDLigne As Integer


        Dim Blank_Row As DataRow
        ' This is the blank entry that will fill the freed bench slot. It is created on each call
        ' from the table's own schema, because a DataRow can be added to a table only once. It
        ' stays detached until InsertAt.
        Blank_Row = TableFormation.NewRow

        ' IDJoueur 0 is what the bench filters treat as an empty entry, so this blank row is never
        ' picked as a substitute later.
        Blank_Row("Nom") = ""
        Blank_Row("N°") = 255
        Blank_Row("IDJoueur") = 0
        Blank_Row("Index") = 0

        ' The formation row's Index column holds a row position in Main_Form.Table_Players_2013.
        ' This local IDLigne is that position, not the formation's IDLigne column used in the
        ' filters below.
        IDLigne = TableFormation.Rows(Selected_player).Item("Index")


        ' The position matched is the player's registered position read from Table_Players_2013.
        ' Bench candidates, however, are compared on the formation table's own PositionEnre
        ' column.
        Dim PositionEnre As String = Main_Form.Table_Players_2013.Rows(IDLigne).Item("PositionEnregistree")


        dvFiltre = Nothing


        ' Rows 0 to 10 are the eleven starters. A higher Selected_player is a bench entry and goes
        ' to the simple removal at the end.
        If Selected_player <= 10 Then

            dvFiltre = New DataView(TableFormation)
            Dim ID As String = Selected_Team.ToString

            Dim Pos As String = PositionEnre.ToString
            ' Bench candidates are selected here. IDJoueur <> 0 skips blank entries, including the
            ' ones this sub inserts. IDLigne > 10 selects bench lines by the stored column value,
            ' not by row position.
            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos & "' "

            nbrrows = dvFiltre.Count

            ' nbrrows = 0 means no non-empty bench entry has exactly the same position.
            If nbrrows = 0 Then
                ' This point is reached only when no bench player has exactly the same position.
                ' Each Case tries its alternative positions in the listed order and keeps the
                ' first one that has a bench player. If all of them fail, an information message
                ' is shown and the first non-empty bench entry of any position is used.
                dvFiltre = New DataView(TableFormation)
                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                If dvFiltre.Count = 0 Then
                    MessageBox.Show("There is no player on the bench to replace this player !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                Select Case PositionEnre.ToString
                    Case "GK"
                        MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' A goalkeeper with no goalkeeper on the bench is handled differently from
                        ' every other position. The sub returns right after the message, so the
                        ' table is left unchanged and Blank_Row is never inserted.
                        Exit Sub
                    ' SW falls back to CB, then SB, then any bench player.
                    Case "SW"
                        Dim Pos2 As String = "CB"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "SB"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then


                                ' The message is informational only, with just an OK button, and
                                ' the replacement goes ahead afterwards.
                                MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                dvFiltre = New DataView(TableFormation)
                                ' This is the last resort: position is ignored and the first
                                ' non-empty bench entry is taken. At least one such entry must
                                ' exist, otherwise dvFiltre(0) cannot be read.
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            Else
                                ' dvFiltre still holds the last filter that found rows, so its
                                ' first row is the substitute.
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If


                    ' CB falls back to SW, then SB, then any bench player.
                    Case "CB"
                        Dim Pos2 As String = "SW"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "SB"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then


                                MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If

                    ' LB falls back to CB, then SW, then any bench player.
                    Case "LB"
                        Dim Pos2 As String = "CB"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "SW"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then


                                MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If

                    ' RB uses the same order as LB: CB, then SW, then any bench player.
                    Case "RB"
                        Dim Pos2 As String = "CB"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "SW"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then


                                MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If

                    ' DMF falls back to CMF, SMF, AMF and WB in that order, then any bench player.
                    Case "DMF"
                        Dim Pos2 As String = "CMF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then

                            Dim Pos3 As String = "SMF"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then
                                Dim Pos4 As String = "AMF"
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos4 & "' "
                                nbrrows = dvFiltre.Count
                                If nbrrows = 0 Then
                                    Dim Pos5 As String = "WB"
                                    dvFiltre = New DataView(TableFormation)
                                    dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos5 & "' "
                                    nbrrows = dvFiltre.Count
                                    If nbrrows = 0 Then

                                        MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        dvFiltre = New DataView(TableFormation)
                                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                                    Else
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                    End If
                                Else
                                    Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                    Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                    Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                End If
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' WB falls back to SMF, CMF, AMF and DMF in that order, then any bench player.
                    Case "WB"
                        Dim Pos2 As String = "SMF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "CMF"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then
                                Dim Pos4 As String = "AMF"
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos4 & "' "
                                nbrrows = dvFiltre.Count
                                If nbrrows = 0 Then
                                    Dim Pos5 As String = "DMF"
                                    dvFiltre = New DataView(TableFormation)
                                    dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos5 & "' "
                                    nbrrows = dvFiltre.Count
                                    If nbrrows = 0 Then

                                        MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        dvFiltre = New DataView(TableFormation)
                                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                                    Else
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                    End If
                                Else
                                    Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                    Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                    Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                End If
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' CMF falls back to DMF, SMF, AMF and WB in that order, then any bench player.
                    Case "CMF"
                        Dim Pos2 As String = "DMF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "SMF"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then
                                Dim Pos4 As String = "AMF"
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos4 & "' "
                                nbrrows = dvFiltre.Count
                                If nbrrows = 0 Then
                                    Dim Pos5 As String = "WB"
                                    dvFiltre = New DataView(TableFormation)
                                    dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos5 & "' "
                                    nbrrows = dvFiltre.Count
                                    If nbrrows = 0 Then


                                        MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        dvFiltre = New DataView(TableFormation)
                                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                                    Else
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                    End If
                                Else
                                    Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                    Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                    Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                End If
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' LMF falls back to CMF, DMF, AMF and WB in that order, then any bench player.
                    Case "LMF"
                        Dim Pos2 As String = "CMF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "DMF"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then
                                Dim Pos4 As String = "AMF"
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos4 & "' "
                                nbrrows = dvFiltre.Count
                                If nbrrows = 0 Then
                                    Dim Pos5 As String = "WB"
                                    dvFiltre = New DataView(TableFormation)
                                    dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos5 & "' "
                                    nbrrows = dvFiltre.Count
                                    If nbrrows = 0 Then

                                        MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        dvFiltre = New DataView(TableFormation)
                                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                                    Else
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                    End If
                                Else
                                    Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                    Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                    Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                End If
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' RMF uses the same order as LMF: CMF, DMF, AMF, WB, then any bench player.
                    Case "RMF"
                        Dim Pos2 As String = "CMF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "DMF"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then
                                Dim Pos4 As String = "AMF"
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos4 & "' "
                                nbrrows = dvFiltre.Count
                                If nbrrows = 0 Then
                                    Dim Pos5 As String = "WB"
                                    dvFiltre = New DataView(TableFormation)
                                    dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos5 & "' "
                                    nbrrows = dvFiltre.Count
                                    If nbrrows = 0 Then


                                        MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        dvFiltre = New DataView(TableFormation)
                                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                                    Else
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                    End If
                                Else
                                    Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                    Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                    Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                End If
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' AMF falls back to CMF, SMF, DMF and WB in that order, then any bench player.
                    Case "AMF"
                        Dim Pos2 As String = "CMF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "SMF"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then
                                Dim Pos4 As String = "DMF"
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos4 & "' "
                                nbrrows = dvFiltre.Count
                                If nbrrows = 0 Then
                                    Dim Pos5 As String = "WB"
                                    dvFiltre = New DataView(TableFormation)
                                    dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos5 & "' "
                                    nbrrows = dvFiltre.Count
                                    If nbrrows = 0 Then


                                        MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        dvFiltre = New DataView(TableFormation)
                                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                                    Else
                                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                    End If
                                Else
                                    Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                    Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                    Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                                End If
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' LWF falls back to CF, then SS, then any bench player.
                    Case "LWF"
                        Dim Pos2 As String = "CF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "SS"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then


                                MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' RWF uses the same order as LWF: CF, then SS, then any bench player.
                    Case "RWF"
                        Dim Pos2 As String = "CF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "SS"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then


                                MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' SS falls back to CF, then WF, then any bench player.
                    Case "SS"
                        Dim Pos2 As String = "CF"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "WF"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then


                                MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If
                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If
                    ' CF falls back to SS, then WF, then any bench player.
                    Case "CF"
                        Dim Pos2 As String = "SS"
                        dvFiltre = New DataView(TableFormation)
                        dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos2 & "' "
                        nbrrows = dvFiltre.Count
                        If nbrrows = 0 Then
                            Dim Pos3 As String = "WF"
                            dvFiltre = New DataView(TableFormation)
                            dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10 And PositionEnre =  '" & Pos3 & "' "
                            nbrrows = dvFiltre.Count
                            If nbrrows = 0 Then


                                MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                dvFiltre = New DataView(TableFormation)
                                dvFiltre.RowFilter = "IDJoueur <> 0 and IDLigne > 10"
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")
                            Else
                                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                            End If

                        Else
                            Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                            Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                            Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                        End If

                    Case Else
                        MessageBox.Show("There is no player with this position in the team !" & ControlChars.CrLf & "This player will be replace by another with different position !", "Player's position error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                        Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                        Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")

                End Select


                ' The starter's row takes over the substitute's name, PlayerID and Index from
                ' Table_Players_2013. Only these columns and N° are written; every other column in
                ' the row keeps its current value.
                TableFormation.Rows(Selected_player).Item("Nom") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("Nom")
                TableFormation.Rows(Selected_player).Item("IDJoueur") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("PlayerID")
                TableFormation.Rows(Selected_player).Item("Index") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("Index")

                ' The shirt number is copied from the column that matches the team's range.
                ' National teams use NumeroSelNat, classic teams use NumeroClassic, clubs and
                ' extra clubs both use NumeroClub, and any other team uses Other. Select Case
                ' takes the first range that matches, so the order of these Cases decides any team
                ' id that falls in two ranges.
                Select Case Selected_Team
                    Case 0 To Last_National_Team_2013
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("NumeroSelNat")
                    Case First_Classic_2013 To Last_Classic_2013
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("NumeroClassic")
                    Case First_Club_2013 To Last_Club_2013
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("NumeroClub")
                    Case First_Extra_Club_2013 To Last_Extra_Club_2013
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("NumeroClub")
                    Case Else
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("Other")
                End Select


                ' Remp_IDLigne is the bench row's IDLigne value, used directly as a row position.
                ' So the IDLigne column must equal each row's position in TableFormation when this
                ' runs. The starter row has already been written, and the bench row lies after
                ' position 10, so removing it does not move the starter's row.
                TableFormation.Rows.Remove(TableFormation.Rows(Remp_IDLigne))
                ' The blank row goes into position 31 to take the place of the removed bench
                ' entry, so the row count stays the same. For example, with 32 rows, removing
                ' bench row 15 moves rows 16 to 31 up to 15 to 30, and the blank fills position 31
                ' again. If fewer than 31 rows remain, InsertAt adds the blank at the end instead.
                TableFormation.Rows.InsertAt(Blank_Row, 31)

            Else
                ' This is an exact position match, so the first row of the view is used. No Sort
                ' is set on the view, so that row is the first matching bench row in table order.
                ' Remp_IndexJoueurGarde is that player's row in Table_Players_2013, and
                ' Remp_IDLigne is the value later used to remove his formation row.
                Remp_IDJoueur = dvFiltre(0).Item("IDJoueur")
                Remp_IDLigne = dvFiltre(0).Item("IDLigne")
                Remp_IndexJoueurGarde = dvFiltre(0).Item("Index")


                ' This mirrors the fallback branch above, including the shirt number choice and
                ' the removal of the bench row. A change to one branch must be repeated in the
                ' other.
                TableFormation.Rows(Selected_player).Item("Nom") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("Nom")
                TableFormation.Rows(Selected_player).Item("IDJoueur") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("PlayerID")
                TableFormation.Rows(Selected_player).Item("Index") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("Index")

                ' The team ranges map to the same number columns as in the fallback branch.
                Select Case Selected_Team
                    Case 0 To Last_National_Team_2013
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("NumeroSelNat")
                    Case First_Classic_2013 To Last_Classic_2013
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("NumeroClassic")
                    Case First_Club_2013 To Last_Club_2013
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("NumeroClub")
                    Case First_Extra_Club_2013 To Last_Extra_Club_2013
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("NumeroClub")
                    Case Else
                        TableFormation.Rows(Selected_player).Item("N°") = Main_Form.Table_Players_2013.Rows(Remp_IndexJoueurGarde).Item("Other")
                End Select
                TableFormation.Rows.Remove(TableFormation.Rows(Remp_IDLigne))
                TableFormation.Rows.InsertAt(Blank_Row, 31)
            End If

        Else

            ' A bench player is removed with no substitute. His row is deleted, the rows after it
            ' move up one place, and the blank row is inserted at position 31. The starters are
            ' not touched in this branch.
            TableFormation.Rows.Remove(TableFormation.Rows(Selected_player))
            TableFormation.Rows.InsertAt(Blank_Row, 31)
        End If


    End Sub

End Class

' Fills ListView2 with the 32 squad slots held in Main_Form.TableFormationTmp2_2013, one row per
' slot, and reports how many slots are filled in Label197. For each slot, the slot's "Index"
' column gives the row of Table_Players_2013 holding the player's position, name and nationality.
' The nationality goes through a DataView of Table_Nationalites_2013 to find the flag image index.
' Slots 0 to 10 are styled apart from the rest, as the starting eleven.
Imports FreeImageAPI
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO.Compression
Imports System.Media
Imports System.Threading.Thread
Imports System.Drawing.Drawing2D


Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form


#Region "Afficher Liste Joueur Liste Equipe 2"
#Region "AfficherListTeam2_2013_OF1"
    ''' <summary>
    ''' TableFormationTmp2_2013 must have at least 32 rows, and each slot's "Index" must be a valid
    ''' row position in Table_Players_2013.
    ''' </summary>
    Public Sub AfficherListTeam2_2013_OF1(ByVal SI4 As Integer)

        Dim NT As Integer
        Dim Index_Country As Integer
        Dim dv As New DataView(Main_Form.Table_Nationalites_2013)
        ' Find on a DataView searches the Sort column, so sorting by "ID" lets Find below match
        ' nationality IDs.
        dv.Sort = "ID"
        Dim Couleur As Color = Color.Empty
        Dim Couleur2 As Color = Color.Empty
        ListView2.Items.Clear()
        For I As Integer = 0 To 31
            Dim IDJoueur As Integer = CInt(Main_Form.TableFormationTmp2_2013.Rows(I)("Index"))
            ' This read happens before the empty-slot check, so even empty slots need a usable
            ' "Index".
            Dim LPosition As String = Main_Form.Table_Players_2013.Rows(IDJoueur)("PositionEnregistree")
            ' The position's text colour groups positions by line: orange for keeper, turquoise
            ' for defence, green-yellow for midfield and red for attack.
            Select Case LPosition
                Case "GK"
                    Couleur2 = Color.Orange
                Case "SW"
                    Couleur2 = Color.Turquoise
                Case "SWP"
                    Couleur2 = Color.Turquoise
                Case "CB"
                    Couleur2 = Color.Turquoise
                Case "RB"
                    Couleur2 = Color.Turquoise
                Case "LB"
                    Couleur2 = Color.Turquoise
                Case "SB"
                    Couleur2 = Color.Turquoise
                Case "DMF"
                    Couleur2 = Color.GreenYellow
                Case "WB"
                    Couleur2 = Color.GreenYellow
                Case "CMF"
                    Couleur2 = Color.GreenYellow
                Case "RMF"
                    Couleur2 = Color.GreenYellow
                Case "LMF"
                    Couleur2 = Color.GreenYellow
                Case "SMF"
                    Couleur2 = Color.GreenYellow
                Case "AMF"
                    Couleur2 = Color.GreenYellow
                Case "LWF"
                    Couleur2 = Color.Red
                Case "RWF"
                    Couleur2 = Color.Red
                Case "WF"
                    Couleur2 = Color.Red
                Case "SS"
                    Couleur2 = Color.Red
                Case "CF"
                    Couleur2 = Color.Red
            End Select
            Dim LItem2 As New ListViewItem
            ' Without this, the per-subitem colours and fonts passed below would be ignored in
            ' favour of the item's own style.
            LItem2.UseItemStyleForSubItems = False
            ' A player ID of 0 marks an empty slot, which gets no flag and blank text.
            If CInt(Main_Form.TableFormationTmp2_2013.Rows(I)("IDJoueur")) > 0 Then


                Index_Country = CInt(Main_Form.Table_Players_2013.Rows(IDJoueur)("Nationalite"))
                ' Find returns -1 when the nationality ID is absent, so every player's nationality
                ' must exist in Table_Nationalites_2013.
                NT = dv.Find(Index_Country)


                LItem2.ImageIndex = CInt(dv(NT)("Index").ToString)
                ' Subitems fill the columns after the flag column in order: position, name, shirt
                ' number. For example, a CB in slot 5 shows turquoise text on black, while the
                ' same CB in slot 15 shows it on gray.
                If I >= 0 And I < 11 Then
                    LItem2.SubItems.Add(Main_Form.Table_Players_2013.Rows(IDJoueur)("PositionEnregistree"), Couleur2, Color.Black, FontBoldListTeam)

                Else
                    LItem2.SubItems.Add(Main_Form.Table_Players_2013.Rows(IDJoueur)("PositionEnregistree"), Couleur2, Color.Gray, FontBoldListTeam)

                End If


                ' Only slots 0 to 10 get the bold font for name and number, and all later slots
                ' use the regular font.
                Select Case I

                    Case 0 To 10
                        LItem2.SubItems.Add(Main_Form.Table_Players_2013.Rows(IDJoueur)("Nom"), Color.Black, Color.Empty, FontBoldListTeam)
                        LItem2.SubItems.Add(Main_Form.TableFormationTmp2_2013.Rows(I)("N°"), Color.Black, Color.Empty, FontBoldListTeam)



                    Case 11 To 23
                        LItem2.SubItems.Add(Main_Form.Table_Players_2013.Rows(IDJoueur)("Nom"), Color.Black, Color.Empty, FontRegularListTeam)
                        LItem2.SubItems.Add(Main_Form.TableFormationTmp2_2013.Rows(I)("N°"), Color.Black, Color.Empty, FontRegularListTeam)

                    Case Else
                        LItem2.SubItems.Add(Main_Form.Table_Players_2013.Rows(IDJoueur)("Nom"), Color.Black, Color.Empty, FontRegularListTeam)
                        LItem2.SubItems.Add(Main_Form.TableFormationTmp2_2013.Rows(I)("N°"), Color.Black, Color.Empty, FontRegularListTeam)

                End Select

            Else
                ' Two blank subitems keep the empty slot's row aligned with the filled ones.
                LItem2.SubItems.Add("")
                LItem2.SubItems.Add("")

            End If
            ListView2.Items.Add(LItem2)
        Next

        For t1 As Integer = 0 To 31

            For t2 As Integer = t1 + 1 To 31
                If Main_Form.TableFormationTmp2_2013.Rows(t1)("N°") = Main_Form.TableFormationTmp2_2013.Rows(t2)("N°") Then
                    If Main_Form.TableFormationTmp2_2013.Rows(t1)("N°") <> 255 Then
                    End If
                End If
            Next
        Next



    End Sub

#End Region

    ''' <summary>
    ''' Counts only filled slots: rows whose player ID is above 0, the same test that marks a slot
    ''' as filled in the list above.
    ''' </summary>
    Private Sub AfficherNbJoueurListTeam2()
        Dim NbJoueurs2 As Integer
        Dim dv2 As New DataView(Main_Form.TableFormationTmp2_2013)
        dv2.RowFilter = ("IDJoueur > 0")
        NbJoueurs2 = dv2.Count
        Label197.Text = NbJoueurs2 & " players"
    End Sub


#End Region
End Class

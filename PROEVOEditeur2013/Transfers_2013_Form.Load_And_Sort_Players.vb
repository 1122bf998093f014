' Fills and filters the player list of the transfers form. Loading registers the form, prepares
' the formation tables and sets default combo indices, and those selections raise the
' SelectedIndexChanged handlers. ToolStripComboBox1 chooses a listing mode. Modes that need a
' second choice fill ToolStripComboSelec and select an entry, which triggers its own handler to
' fill the list. Each TriJoueurs method rebuilds the shared vue_triee_Players DataView over
' Table_Players_2013 with a sort and an optional RowFilter. It then passes every view position
' from 0 to Count-1 to Afficher_ListPlayer, so the view's order becomes the list's order.
Imports PES2013Lib


Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    Protected WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader


    ''' <summary>
    ''' Each step runs in sequence here, so the player list is first filled when ToolStripComboBox1
    ''' gets index 0 below.
    ''' </summary>
    Private Sub Transfers_2013_Form_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Stores this instance in the shared settings object, where other code can reach the open
        ' form.
        Parametres_Generaux.Transfers_Form = Me
        Me.WindowState = FormWindowState.Maximized

        ' Double buffering with user painting and all painting in WM_PAINT cuts flicker when the
        ' large player list repaints.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' The flag is raised before the combo selections below, whose handlers run while this
        ' method is still executing.
        Transfers_Form_Load = True

        ' The team lists need the 32 slot rows of the formation work tables, and the team mode of
        ' ListPlayer its own copy of the list table.
        If Main_Form.TableFormationTmp_2013.Rows.Count = 0 Then Remplir_Tables_Formations()
        TableFormationListPlayer_2013_Bis = Main_Form.TableFormationListPlayer_2013.Copy()

        ' Panel1 keeps its designer state unless an OF2 file has been loaded.
        If PES2013_OF2_Load Then
            
            Panel1.Enabled = True
        End If

        
        ' Each of these index changes from -1 to 0 raises SelectedIndexChanged. For
        ' ToolStripComboBox1 that lists all players by Index.
        ComboBox_Show_OF2_ListTeam2.SelectedIndex = 0
        ToolStripComboBox1.SelectedIndex = 0


        ComboBox_Filter_1.SelectedIndex = 0
        ComboBox_Filter_2.SelectedIndex = 0


        If Path_OF2011 = "" Then

        End If

        If Path_OF2012 = "" Then

        End If

        ' The entry is added only if absent, so reloading the form does not add it to the combo a
        ' second time.
        If Parametres_Generaux.ExistFile(Path_OF2013) Then

            Dim Found_OF2 As Boolean = False
            For i As Integer = 0 To ComboBox_Show_OF2_ListTeam2.Items.Count - 1

                If ComboBox_Show_OF2_ListTeam2.Items(i) = "[PES 2013] OF2" Then
                    Found_OF2 = True
                    Exit For
                End If
                
            Next
            If Not Found_OF2 Then
                ComboBox_Show_OF2_ListTeam2.Items.Add("[PES 2013] OF2")
            End If

            Label_Path_OF2013.Text = Path_OF2013
            ' The version text is read from the loaded OF2013 data in src_OF2013, not from the
            ' path.
            TextBox_Version_OF2013.Text = Get_DLC_Version_OF2013(src_OF2013)
            ComboBox1_OF2013.SelectedIndex = 0
            ComboBox_Filter_OF1_2013.SelectedIndex = 0
         
        End If
   

    End Sub

    ''' <summary>
    ''' Cases 2, 3, 4, 7 and 8 fill ToolStripComboSelec and set its index, which raises
    ''' ToolStripComboSelec_SelectedIndexChanged to fill the list. The count shown here is therefore
    ''' taken after that handler has run. Case 11 only empties the list, so it reports 0 players.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged

        Select Case ToolStripComboBox1.SelectedIndex
            Case 0
                ToolStripComboSelec.Enabled = False
                TriJoueursParIndex()
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 1
                ToolStripComboSelec.Enabled = False
                TriJoueursParOrdreAlpha()
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 2
                ToolStripComboSelec.Enabled = True
                ' Clearing the items resets SelectedIndex to -1, so the index set afterwards is
                ' always a change and always raises the second handler.
                ToolStripComboSelec.Items.Clear()
                AfficherNationalitesOF1()
                ' The list that AfficherNationalitesOF1 fills must hold at least 19 entries, or
                ' setting this index throws.
                ToolStripComboSelec.SelectedIndex = 18
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 3
                ToolStripComboSelec.Enabled = True
                ToolStripComboSelec.Items.Clear()
                AfficherEquipesOF1()
                ToolStripComboSelec.SelectedIndex = 0
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 4
                ToolStripComboSelec.Enabled = True
                ToolStripComboSelec.Items.Clear()
                AfficherPositionComboSelec()
                ToolStripComboSelec.SelectedIndex = 0
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 5
                ToolStripComboSelec.Enabled = False
                ListPlayer.Items.Clear()
                TriJoueursSansClub()
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 6
                ToolStripComboSelec.Enabled = False
                ListPlayer.Items.Clear()
                TriJoueursSansClubETselection()
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "

            Case 7
                ToolStripComboSelec.Enabled = True
                ToolStripComboSelec.Items.Clear()
                AfficherCapacitesComboSelec()
                ToolStripComboSelec.SelectedIndex = 0
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "

            Case 8
                ToolStripComboSelec.Enabled = True
                ToolStripComboSelec.Items.Clear()
                AfficherCapacitesSpecialesComboSelec()
                ToolStripComboSelec.SelectedIndex = 0
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 9
                ToolStripComboSelec.Enabled = False
                ListPlayer.Items.Clear()
                TriJoueursDuplicate()
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 10
                ToolStripComboSelec.Enabled = False
                ListPlayer.Items.Clear()
                TriJoueursDuplicate2()
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 11
                ToolStripComboSelec.Enabled = False
                ListPlayer.Items.Clear()
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 12
                ToolStripComboSelec.Enabled = False
                TriJoueursParSpecialFaces_Index()
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            
        End Select

 
    End Sub

    ''' <summary>
    ''' The mode comes from ToolStripComboBox1. For modes 2, 3, 7 and 8 the position of the chosen
    ''' entry is passed on, so the entries must stay in the order of the data they index. Mode 4
    ''' passes the entry's text instead.
    ''' </summary>
    Private Sub ToolStripComboSelec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboSelec.SelectedIndexChanged

        Dim index2 = ToolStripComboBox1.SelectedIndex
        Select Case index2
            Case 2
                Dim Nationalite_Changed As Integer
                Nationalite_Changed = ToolStripComboSelec.SelectedIndex
                ListPlayer.Items.Clear()
                TriJoueursParNationalite(Nationalite_Changed)
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 3
                Dim Nationalite_Changed As Integer
                Nationalite_Changed = ToolStripComboSelec.SelectedIndex
                ListPlayer.Items.Clear()
                TriJoueursParEquipe(Nationalite_Changed)
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 4
                ListPlayer.Items.Clear()
                Dim Position4 As String = CStr(ToolStripComboSelec.SelectedItem)
                TriJoueursParPosition(Position4)
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
            Case 7
                ListPlayer.Items.Clear()
                Dim Capacite As Integer = ToolStripComboSelec.SelectedIndex
                TriJoueursParCapacite(Capacite)
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "

            Case 8
                ListPlayer.Items.Clear()
                Dim Capacite_Spec As Integer = ToolStripComboSelec.SelectedIndex
                TriJoueursParCapaciteSpec(Capacite_Spec)
                ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players found "
        End Select

    End Sub


#Region "---- Functions Users Teams ----"

    ''' <summary>
    ''' This is the only public sorter, and it lists every player in ascending Index order with no
    ''' filter.
    ''' </summary>
    Public Sub TriJoueursParIndex()

        ListPlayer.Items.Clear()
        ' A new view replaces the shared one on each call, so Afficher_ListPlayer always reads
        ' positions from the most recent sort and filter.
        vue_triee_Players = New DataView(main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "Index ASC"
        Dim vue_triee_Players_count = vue_triee_Players.Count
        For v As Integer = 0 To vue_triee_Players_count - 1
            Afficher_ListPlayer(v)
        Next

    End Sub

    ''' <summary>
    ''' Same as TriJoueursParIndex, except that players are listed alphabetically by the Nom column.
    ''' </summary>
    Private Sub TriJoueursParOrdreAlpha()

        ListPlayer.Items.Clear()
        vue_triee_Players = New DataView(main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "Nom ASC"
        Dim vue_triee_Players_count = vue_triee_Players.Count
        For v As Integer = 0 To vue_triee_Players_count - 1
            Afficher_ListPlayer(v)
        Next

    End Sub

    ''' <summary>
    ''' The index is converted to a string and straight back with CInt, so the same integer reaches
    ''' the row lookup.
    ''' </summary>
    Private Sub TriJoueursParNationalite(ByVal Index As Integer)

        Dim Nationalite_Selection As String
        Dim Str_Nat As String = Index.ToString()

        ' Index is a row position in Table_Nationalites_2013, and that row's ID becomes the filter
        ' value. For example, index 3 reads the ID of the fourth row.
        Nationalite_Selection = main_Form.Table_Nationalites_2013.Rows(CInt(Str_Nat)).Item("ID")

        ListPlayer.Items.Clear()
        vue_triee_Players = New DataView(main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "Nom ASC"

        ' The ID is compared as a quoted string literal against Nationalite, and matching players
        ' are ordered by Nom.
        vue_triee_Players.RowFilter = "Nationalite =  '" & Nationalite_Selection & "' "

        Dim vue_triee_Players_count = vue_triee_Players.Count

        For v As Integer = 0 To vue_triee_Players_count - 1
            Afficher_ListPlayer(v)
        Next
 
    End Sub

    Private Sub TriJoueursParPosition(ByVal Position As String)

        ListPlayer.Items.Clear()
        vue_triee_Players = New DataView(main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "Index ASC"

        ' The combo text must equal a stored PositionEnregistree value exactly, or the list stays
        ' empty.
        vue_triee_Players.RowFilter = "PositionEnregistree =  '" & Position & "' "

        Dim vue_triee_Players_count = vue_triee_Players.Count

        For n As Integer = 0 To vue_triee_Players_count - 1
            Afficher_ListPlayer(n)
        Next

    End Sub

    Private Sub TriJoueursSansClub()

        ListPlayer.Items.Clear()
        vue_triee_Players = New DataView(main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "Index ASC"
        ' Only rows with a positive PlayerID and a negative Team are kept. For example, PlayerID
        ' 120 with Team -1 is listed, while Team 5 or PlayerID 0 is not.
        vue_triee_Players.RowFilter = "PlayerID >0 and Team <0"
        Dim vue_triee_Players_count = vue_triee_Players.Count
        For v As Integer = 0 To vue_triee_Players_count - 1
            Afficher_ListPlayer(v)
        Next

    End Sub

    Private Sub TriJoueursSansClubETselection()

        ListPlayer.Items.Clear()
        vue_triee_Players = New DataView(main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "Index ASC"
        ' This filter is stricter than TriJoueursSansClub. SelNat, Other and Classic must also be
        ' negative, and rows whose PlayerType is 'ML Young' are left out.
        vue_triee_Players.RowFilter = "PlayerID >0 and SelNat < 0 and Team < 0 and Other < 0 and Classic < 0 and PlayerType <> 'ML Young' "
        Dim vue_triee_Players_count = vue_triee_Players.Count

        For v As Integer = 0 To vue_triee_Players_count - 1
            Afficher_ListPlayer(v)
        Next

    End Sub

   

#End Region



End Class

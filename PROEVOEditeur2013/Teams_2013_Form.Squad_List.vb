' Fills the team form's list view with 32 rows, one per formation slot, and works out each row's
' position text, colours and fonts. The EDIT_MODE string picks the path: DB_MODE and
' KITSERVER_MODE walk Main_Form.TableFormationTmp_2013 in its stored row order, while OF_MODE and
' OF_KITSERVER_MODE walk the same table through dvOrder sorted by PlayerOrder. In every path, a
' slot's Index column is used as a row number into Main_Form.Table_Players_2013 for name,
' nationality and stored position. The nationality is then looked up in
' Main_Form.Table_Nationalites_2013 to get an image index. Rows 0 to 10 take their position from
' the marking codes the caller passes in, and rows 11 to 31 take it from the player's stored
' position.
Imports PES2013Lib.Classe_PES_2013
Partial Public Class Teams_2013_Form
    Inherits Form

    ''' <summary>
    ''' Shared by all calls of the method. It is used for the position column of every filled row,
    ''' and for the name and number columns of rows 0 to 10.
    ''' </summary>
    Private Shared ReadOnly PoliceListeGras As New Font("Verdana", 9, FontStyle.Bold)
    ''' <summary>
    ''' Used only for the name and number columns of rows 11 to 31.
    ''' </summary>
    Private Shared ReadOnly PoliceListeNormale As New Font("Verdana", 9, FontStyle.Regular)

    ''' <summary>
    ''' TableauForm must hold at least 11 entries, one marking code for each display row 0 to 10,
    ''' and each must be numeric text because the codes are compared with numbers.
    ''' TableFormationTmp_2013 needs at least 32 rows, since every path reads rows 0 to 31. If
    ''' EDIT_MODE matches none of the four names, nothing runs and the list view keeps its previous
    ''' items.
    ''' </summary>
    Private Sub AfficherPlayerPositionPredefini(ByVal TableauForm As String())
        ' Sorting on ID is what lets dv_Nationalites.Find search by a player's Nationalite value.
        ' Find returns a position in this sorted view, not a row number of the table.
        Dim dv_Nationalites As New DataView(Main_Form.Table_Nationalites_2013)
        dv_Nationalites.Sort = "ID"
        ' Declared outside the loop, so a row whose marking code matches no case keeps the colour
        ' chosen for an earlier row. It stays Color.Empty only until the first match.
        Dim CouleurFond As Color = Color.Empty
        ' Like CouleurFond, this lives across loop passes, so an unmatched stored position keeps
        ' the colour of an earlier row 11 to 31.
        Dim CouleurFont As Color = Color.Empty


        ' DB_MODE and KITSERVER_MODE run the same code. The two OF modes share the sorted-view
        ' code further down.
        Select Case EDIT_MODE
            '**************************************************************************************
            '----------------------------------DB_MODE-------------------------------------------
            '**************************************************************************************
            Case "DB_MODE"
                ' Cleared first so that the 32 items added below form the whole list. Item order
                ' is the physical row order of TableFormationTmp_2013.
                ListViewForm.Items.Clear()

                'Attribution des joueurs selon le marquage présent dans la DB
                For Line As Integer = 0 To 31 Step 1
                    '1 - Récupération du poste sélectionné pour ce joueur
                    Dim Position As String = ""

                    'Ici on récupère l'index du joueur tel qu'il est déclaré dans la table formation '
                    Dim Id_Dans_TableTmp As Integer = Main_Form.TableFormationTmp_2013.Rows(Line)("Index")


                    'Selon la ligne, on choisit la table de formation
                    If Line >= 0 And Line < 11 Then
                        '-----------------------------------REMPLACANTS-----------------------------------------
                        'Récupération du paramètre marquage selon la ligne du joueur
                        Dim Marquage As String = TableauForm(Line)

                        'Ici on détermine le poste du joueur selon le marquage '
                        Select Case Marquage
                            ' The string code is converted to a number for these comparisons, so
                            ' "17" lands in the CMF case with GreenYellow. Code 5, and any code
                            ' above 40, match nothing: Position stays the empty string set at the
                            ' top of this pass, and CouleurFond keeps its earlier value.
                            Case 0
                                Position = "GK"
                                CouleurFond = Color.Orange
                            Case 1, 2, 3, 6, 7
                                Position = "CB"
                                CouleurFond = Color.Turquoise
                            Case 4
                                Position = "SW"
                                CouleurFond = Color.Turquoise
                            Case 8
                                Position = "LB"
                                CouleurFond = Color.Turquoise
                            Case 9
                                Position = "RB"
                                CouleurFond = Color.Turquoise
                            Case 10, 11, 12, 13, 14
                                Position = "DMF"
                                CouleurFond = Color.GreenYellow
                            Case 15
                                Position = "LWB"
                                CouleurFond = Color.GreenYellow
                            Case 16
                                Position = "RWB"
                                CouleurFond = Color.GreenYellow
                            Case 17, 18, 19, 20, 21
                                CouleurFond = Color.GreenYellow
                                Position = "CMF"
                                CouleurFond = Color.GreenYellow
                            Case 22
                                Position = "LMF"
                                CouleurFond = Color.GreenYellow
                            Case 23
                                Position = "RMF"
                                CouleurFond = Color.GreenYellow
                            Case 24, 25, 26, 27, 28
                                CouleurFond = Color.GreenYellow
                                Position = "AMF"
                                CouleurFond = Color.GreenYellow
                            Case 29
                                Position = "LWF"
                                CouleurFond = Color.Red
                            Case 30
                                Position = "RWF"
                                CouleurFond = Color.Red
                            Case 31, 32, 33, 34, 35
                                Position = "SS"
                                CouleurFond = Color.Red
                            Case 36, 37, 38, 39, 40
                                Position = "CF"
                                CouleurFond = Color.Red
                        End Select
                    Else
                        'On choisit l'index du joueur tel qu'il est déclaré dans la table PLAYERS' '
                        'Position issue de la table des joueurs''
                        Position = Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("PositionEnregistree")
                        ' Only these exact texts set a colour. Any other stored text, such as LWB
                        ' or RWB, leaves CouleurFont as it was for an earlier row.
                        Select Case Position
                            Case "GK"
                                CouleurFont = Color.Orange
                            Case "SW"
                                CouleurFont = Color.Turquoise
                            Case "CB"
                                CouleurFont = Color.Turquoise
                            Case "RB"
                                CouleurFont = Color.Turquoise
                            Case "LB"
                                CouleurFont = Color.Turquoise
                            Case "DMF"
                                CouleurFont = Color.GreenYellow
                            Case "CMF"
                                CouleurFont = Color.GreenYellow
                            Case "RMF"
                                CouleurFont = Color.GreenYellow
                            Case "LMF"
                                CouleurFont = Color.GreenYellow
                            Case "AMF"
                                CouleurFont = Color.GreenYellow
                            Case "RWF"
                                CouleurFont = Color.Red
                            Case "LWF"
                                CouleurFont = Color.Red
                            Case "SS"
                                CouleurFont = Color.Red
                            Case "CF"
                                CouleurFont = Color.Red
                        End Select
                    End If


                    'Création d'un noveau élément à ajouter dans le form des joueurs

                    Dim LviJ As New ListViewItem
                    ' Without this, the item's own colours and font would be applied to every
                    ' subitem, and the per-column colours and fonts added below would not show.
                    LviJ.UseItemStyleForSubItems = False
                    'Création de l'icone du pays fiche du joueur

                    ' Player ID 0 marks an empty slot; Id_Dans_TableTmp is a row of Table_Players_2013.
                    If Main_Form.TableFormationTmp_2013.Rows(Line)("IDJoueur") > 0 Then
                        ' Id_Dans_TableTmp is used directly as a row number of Table_Players_2013;
                        ' it is not matched against an ID column.
                        Dim Valeur_Nationalite As Integer = Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("Nationalite")
                        ' Find returns -1 when the nationality value is absent from the table, and
                        ' the Item lookup on the next line then fails.
                        Dim IdIcon As Integer = dv_Nationalites.Find(Valeur_Nationalite)
                        ' The Index column of the nationality row selects the image in the list
                        ' view's image list. The text form is converted back to Integer on
                        ' assignment.
                        Dim IdImage As Integer = dv_Nationalites.Item(IdIcon)("Index").ToString
                        ' In the position column that follows, SubItems.Add takes the text colour
                        ' first and the background second. Rows 0 to 10 show the marking-derived
                        ' position in CouleurFond on black; other rows show the stored position in
                        ' CouleurFont on gray; both use the bold font.
                        LviJ.ImageIndex = IdImage

                        'Ajout de la position du joueur à la position du poste - Player's position'
                        If Line >= 0 And Line < 11 Then
                            'Remplaçants
                            LviJ.SubItems.Add(Position, CouleurFond, Color.Black, PoliceListeGras)
                        Else
                            'Joueur normal
                            LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("PositionEnregistree"), CouleurFont, Color.Gray, PoliceListeGras)
                        End If

                        'Ajout du nom et du numéro du joueur
                        Select Case Line
                            ' Rows 0 to 10 get a bold name and number. Rows 11 to 23 and the Case
                            ' Else rows 24 to 31 both use the regular font, so those two branches
                            ' render the same.
                            Case 0 To 10
                                'Remplaçants
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("Nom"), Color.Black, Color.Empty, PoliceListeGras)
                                ' The number comes from the formation slot, not from the player
                                ' record, so it belongs to the slot the player occupies.
                                LviJ.SubItems.Add(Main_Form.TableFormationTmp_2013.Rows(Line)("N°"), Color.Black, Color.Empty, PoliceListeGras)
                            Case 11 To 23
                                'Joueurs normaux
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("Nom"), Color.Black, Color.Empty, PoliceListeNormale)
                                LviJ.SubItems.Add(Main_Form.TableFormationTmp_2013.Rows(Line)("N°"), Color.Black, Color.Empty, PoliceListeNormale)

                            ' Covers rows 24 to 31, the last rows of the 32-row loop.
                            Case Else
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("Nom"), Color.Black, Color.Empty, PoliceListeNormale)
                                LviJ.SubItems.Add(Main_Form.TableFormationTmp_2013.Rows(Line)("N°"), Color.Black, Color.Empty, PoliceListeNormale)
                        End Select
                    Else
                        ' An empty slot gets no image and only two blank subitems, where a filled
                        ' row has three. So the last column of an empty row has no subitem at all.
                        LviJ.SubItems.Add("")
                        LviJ.SubItems.Add("")
                    End If

                    'Ajout du joueur dans la listview de l'équipe'
                    ListViewForm.Items.Add(LviJ)
                Next Line


                '**************************************************************************************
                '----------------------------------KITSERVER_MODE-------------------------------------------
                '**************************************************************************************
            Case "KITSERVER_MODE"
                ' Same steps as DB_MODE: the list is cleared, then filled from
                ' TableFormationTmp_2013 in its stored row order.
                ListViewForm.Items.Clear()

                'Attribution des joueurs selon le marquage présent dans la DB
                For Line As Integer = 0 To 31 Step 1
                    '1 - Récupération du poste sélectionné pour ce joueur
                    Dim Position As String = ""

                    'Ici on récupère l'index du joueur tel qu'il est déclaré dans la table formation '
                    Dim Id_Dans_TableTmp As Integer = Main_Form.TableFormationTmp_2013.Rows(Line)("Index")


                    'Selon la ligne, on choisit la table de formation
                    If Line >= 0 And Line < 11 Then
                        '-----------------------------------REMPLACANTS-----------------------------------------
                        'Récupération du paramètre marquage selon la ligne du joueur
                        Dim Marquage As String = TableauForm(Line)

                        'Ici on détermine le poste du joueur selon le marquage '
                        Select Case Marquage
                            ' The code table is the same as in DB_MODE. For example, "30" gives
                            ' RWF in red and "36" to "40" give CF in red; code 5 and values above
                            ' 40 leave Position empty.
                            Case 0
                                Position = "GK"
                                CouleurFond = Color.Orange
                            Case 1, 2, 3, 6, 7
                                Position = "CB"
                                CouleurFond = Color.Turquoise
                            Case 4
                                Position = "SW"
                                CouleurFond = Color.Turquoise
                            Case 8
                                Position = "LB"
                                CouleurFond = Color.Turquoise
                            Case 9
                                Position = "RB"
                                CouleurFond = Color.Turquoise
                            Case 10, 11, 12, 13, 14
                                Position = "DMF"
                                CouleurFond = Color.GreenYellow
                            Case 15
                                Position = "LWB"
                                CouleurFond = Color.GreenYellow
                            Case 16
                                Position = "RWB"
                                CouleurFond = Color.GreenYellow
                            Case 17, 18, 19, 20, 21
                                CouleurFond = Color.GreenYellow
                                Position = "CMF"
                                CouleurFond = Color.GreenYellow
                            Case 22
                                Position = "LMF"
                                CouleurFond = Color.GreenYellow
                            Case 23
                                Position = "RMF"
                                CouleurFond = Color.GreenYellow
                            Case 24, 25, 26, 27, 28
                                CouleurFond = Color.GreenYellow
                                Position = "AMF"
                                CouleurFond = Color.GreenYellow
                            Case 29
                                Position = "LWF"
                                CouleurFond = Color.Red
                            Case 30
                                Position = "RWF"
                                CouleurFond = Color.Red
                            Case 31, 32, 33, 34, 35
                                Position = "SS"
                                CouleurFond = Color.Red
                            Case 36, 37, 38, 39, 40
                                Position = "CF"
                                CouleurFond = Color.Red
                        End Select
                    Else
                        'On choisit l'index du joueur tel qu'il est déclaré dans la table PLAYERS' '
                        'Position issue de la table des joueurs''
                        Position = Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("PositionEnregistree")
                        ' The stored-position colours are the same as in DB_MODE. LWB and RWB are
                        ' not listed, so they keep an earlier row's colour.
                        Select Case Position
                            Case "GK"
                                CouleurFont = Color.Orange
                            Case "SW"
                                CouleurFont = Color.Turquoise
                            Case "CB"
                                CouleurFont = Color.Turquoise
                            Case "RB"
                                CouleurFont = Color.Turquoise
                            Case "LB"
                                CouleurFont = Color.Turquoise
                            Case "DMF"
                                CouleurFont = Color.GreenYellow
                            Case "CMF"
                                CouleurFont = Color.GreenYellow
                            Case "RMF"
                                CouleurFont = Color.GreenYellow
                            Case "LMF"
                                CouleurFont = Color.GreenYellow
                            Case "AMF"
                                CouleurFont = Color.GreenYellow
                            Case "RWF"
                                CouleurFont = Color.Red
                            Case "LWF"
                                CouleurFont = Color.Red
                            Case "SS"
                                CouleurFont = Color.Red
                            Case "CF"
                                CouleurFont = Color.Red
                        End Select
                    End If


                    'Création d'un noveau élément à ajouter dans le form des joueurs

                    Dim LviJ As New ListViewItem
                    ' Needed so the per-subitem colours and fonts below take effect.
                    LviJ.UseItemStyleForSubItems = False
                    'Création de l'icone du pays fiche du joueur

                    ' Player ID 0 marks an empty slot; Id_Dans_TableTmp is a row of Table_Players_2013.
                    If Main_Form.TableFormationTmp_2013.Rows(Line)("IDJoueur") > 0 Then
                        ' Index is read as a row number of Table_Players_2013, exactly as in the
                        ' DB_MODE path.
                        Dim Valeur_Nationalite As Integer = Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("Nationalite")
                        Dim IdIcon As Integer = dv_Nationalites.Find(Valeur_Nationalite)
                        ' A nationality missing from the view makes Find return -1, and this
                        ' lookup then fails.
                        Dim IdImage As Integer = dv_Nationalites.Item(IdIcon)("Index").ToString
                        LviJ.ImageIndex = IdImage

                        'Ajout de la position du joueur à la position du poste - Player's position'
                        If Line >= 0 And Line < 11 Then
                            'Remplaçants
                            LviJ.SubItems.Add(Position, CouleurFond, Color.Black, PoliceListeGras)
                        Else
                            'Joueur normal
                            LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("PositionEnregistree"), CouleurFont, Color.Gray, PoliceListeGras)
                        End If

                        'Ajout du nom et du numéro du joueur
                        Select Case Line
                            ' Bold for rows 0 to 10 and regular for rows 11 to 31, as in DB_MODE.
                            Case 0 To 10
                                'Remplaçants
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("Nom"), Color.Black, Color.Empty, PoliceListeGras)
                                LviJ.SubItems.Add(Main_Form.TableFormationTmp_2013.Rows(Line)("N°"), Color.Black, Color.Empty, PoliceListeGras)
                            Case 11 To 23
                                'Joueurs normaux
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("Nom"), Color.Black, Color.Empty, PoliceListeNormale)
                                LviJ.SubItems.Add(Main_Form.TableFormationTmp_2013.Rows(Line)("N°"), Color.Black, Color.Empty, PoliceListeNormale)

                            ' Covers rows 24 to 31 and renders the same as rows 11 to 23.
                            Case Else
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Id_Dans_TableTmp)("Nom"), Color.Black, Color.Empty, PoliceListeNormale)
                                LviJ.SubItems.Add(Main_Form.TableFormationTmp_2013.Rows(Line)("N°"), Color.Black, Color.Empty, PoliceListeNormale)
                        End Select
                    Else
                        ' Empty slot: no image and two blank subitems, the same layout as in
                        ' DB_MODE.
                        LviJ.SubItems.Add("")
                        LviJ.SubItems.Add("")
                    End If

                    'Ajout du joueur dans la listview de l'équipe'
                    ListViewForm.Items.Add(LviJ)
                Next Line


                '**************************************************************************************
                '----------------------------------OF_MODE-------------------------------------------
                '**************************************************************************************
            Case "OF_MODE", "OF_KITSERVER_MODE"
                ' dvOrder is rebuilt on every call and stays assigned after the method returns. It
                ' therefore keeps this sorted view of TableFormationTmp_2013.
                dvOrder = New DataView
                dvOrder.Table = Main_Form.TableFormationTmp_2013
                ' With an ascending sort, display row Line is the slot with the Line-th smallest
                ' PlayerOrder. If table rows 0, 1 and 2 have PlayerOrder 5, 0 and 2, list rows 0,
                ' 1 and 2 show table rows 1, 2 and 0.
                dvOrder.Sort = "PlayerOrder ASC"


                ' Cleared after the sorted view is ready, so the 32 items added next follow
                ' PlayerOrder.
                ListViewForm.Items.Clear()

                'Attribution des joueurs selon le marquage présent dans la DB

                For Line As Integer = 0 To 31 Step 1
                    '1 - Récupération du poste sélectionné pour ce joueur
                    Dim Position As String = ""

                    'Ici on récupère l'index DANS LA TABLE FORMATION du joueur tel qu'il est déclaré dans la table formation '
                    Dim Index_Dans_DataViewOrder As Integer = dvOrder(Line)("Index")


                    'Selon la ligne, on choisit la table de formation
                    If Line >= 0 And Line < 11 Then
                        '-----------------------------------REMPLACANTS-----------------------------------------
                        'Récupération du paramètre marquage selon la ligne du joueur
                        Dim Marquage As String = TableauForm(Line)

                        'Ici on détermine le poste du joueur selon le marquage '
                        Select Case Marquage
                            ' Marking codes are still picked by display row. TableauForm(0)
                            ' therefore applies to whichever slot sorts first by PlayerOrder, not
                            ' to table row 0.
                            Case 0
                                Position = "GK"
                                CouleurFond = Color.Orange
                            Case 1, 2, 3, 6, 7
                                Position = "CB"
                                CouleurFond = Color.Turquoise
                            Case 4
                                Position = "SW"
                                CouleurFond = Color.Turquoise
                            Case 8
                                Position = "LB"
                                CouleurFond = Color.Turquoise
                            Case 9
                                Position = "RB"
                                CouleurFond = Color.Turquoise
                            Case 10, 11, 12, 13, 14
                                Position = "DMF"
                                CouleurFond = Color.GreenYellow
                            Case 15
                                Position = "LWB"
                                CouleurFond = Color.GreenYellow
                            Case 16
                                Position = "RWB"
                                CouleurFond = Color.GreenYellow
                            Case 17, 18, 19, 20, 21
                                CouleurFond = Color.GreenYellow
                                Position = "CMF"
                                CouleurFond = Color.GreenYellow
                            Case 22
                                Position = "LMF"
                                CouleurFond = Color.GreenYellow
                            Case 23
                                Position = "RMF"
                                CouleurFond = Color.GreenYellow
                            Case 24, 25, 26, 27, 28
                                CouleurFond = Color.GreenYellow
                                Position = "AMF"
                                CouleurFond = Color.GreenYellow
                            Case 29
                                Position = "LWF"
                                CouleurFond = Color.Red
                            Case 30
                                Position = "RWF"
                                CouleurFond = Color.Red
                            Case 31, 32, 33, 34, 35
                                Position = "SS"
                                CouleurFond = Color.Red
                            Case 36, 37, 38, 39, 40
                                Position = "CF"
                                CouleurFond = Color.Red
                        End Select
                    Else
                        'On choisit l'index DANS LA TABLE PLAYERS du joueur tel qu'il est déclaré dans la DataViewOrder' '
                        'Position issue de la table des joueurs''
                        Position = Main_Form.Table_Players_2013.Rows(Index_Dans_DataViewOrder)("PositionEnregistree")
                        ' This list has WB and WF where the other paths have LWF and RWF. A stored
                        ' LWF, RWF, LWB or RWB matches nothing here and keeps CouleurFont from an
                        ' earlier row.
                        Select Case Position
                            Case "GK"
                                CouleurFont = Color.Orange
                            Case "SW"
                                CouleurFont = Color.Turquoise
                            Case "CB"
                                CouleurFont = Color.Turquoise
                            Case "RB"
                                CouleurFont = Color.Turquoise
                            Case "LB"
                                CouleurFont = Color.Turquoise
                            Case "DMF"
                                CouleurFont = Color.GreenYellow
                            ' Only the exact text "WB" matches this case.
                            Case "WB"
                                CouleurFont = Color.GreenYellow
                            Case "CMF"
                                CouleurFont = Color.GreenYellow
                            Case "RMF"
                                CouleurFont = Color.GreenYellow
                            Case "LMF"
                                CouleurFont = Color.GreenYellow
                            Case "AMF"
                                CouleurFont = Color.GreenYellow
                            ' Only the exact text "WF" matches this case and gets red.
                            Case "WF"
                                CouleurFont = Color.Red
                            Case "SS"
                                CouleurFont = Color.Red
                            Case "CF"
                                CouleurFont = Color.Red
                        End Select
                    End If


                    'Création d'un noveau élément à ajouter dans le form des joueurs

                    Dim LviJ As New ListViewItem
                    ' Needed so each column's own colours and font apply.
                    LviJ.UseItemStyleForSubItems = False
                    'Création de l'icone du pays fiche du joueur

                    ' Player ID 0 marks an empty slot. Index_Dans_DataViewOrder is a row number in
                    ' Table_Players_2013, taken from the sorted formation view.
                    If dvOrder(Line)("IDJoueur") > 0 Then
                        ' Index_Dans_DataViewOrder comes from the same sorted view row, so the
                        ' nationality belongs to the player in this display row.
                        Dim Valeur_Nationalite As Integer = Main_Form.Table_Players_2013.Rows(Index_Dans_DataViewOrder)("Nationalite")
                        Dim IdIcon As Integer = dv_Nationalites.Find(Valeur_Nationalite)
                        ' An absent nationality gives -1 from Find, and this lookup then fails.
                        Dim IdImage As Integer = dv_Nationalites.Item(IdIcon)("Index").ToString
                        LviJ.ImageIndex = IdImage

                        'Ajout de la position du joueur à la position du poste - Player's position'
                        If Line >= 0 And Line < 11 Then
                            'Remplaçants
                            LviJ.SubItems.Add(Position, CouleurFond, Color.Black, PoliceListeGras)
                        Else
                            'Joueur normal
                            LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Index_Dans_DataViewOrder)("PositionEnregistree"), CouleurFont, Color.Gray, PoliceListeGras)
                        End If

                        'Ajout du nom et du numéro du joueur
                        Select Case Line
                            ' Rows 0 to 10 in PlayerOrder get bold text; later rows get the
                            ' regular font.
                            Case 0 To 10
                                'Remplaçants
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Index_Dans_DataViewOrder)("Nom"), Color.Black, Color.Empty, PoliceListeGras)
                                ' The number is read from the sorted view row, so it stays paired
                                ' with the same slot as the name beside it.
                                LviJ.SubItems.Add(dvOrder(Line)("N°"), Color.Black, Color.Empty, PoliceListeGras)
                            Case 11 To 23
                                'Joueurs normaux
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Index_Dans_DataViewOrder)("Nom"), Color.Black, Color.Empty, PoliceListeNormale)
                                LviJ.SubItems.Add(dvOrder(Line)("N°"), Color.Black, Color.Empty, PoliceListeNormale)

                            ' Rows 24 to 31 in PlayerOrder, rendered like rows 11 to 23.
                            Case Else
                                LviJ.SubItems.Add(Main_Form.Table_Players_2013.Rows(Index_Dans_DataViewOrder)("Nom"), Color.Black, Color.Empty, PoliceListeNormale)
                                LviJ.SubItems.Add(dvOrder(Line)("N°"), Color.Black, Color.Empty, PoliceListeNormale)
                        End Select
                    Else
                        ' An empty slot in sorted order gets no image and two blank subitems, one
                        ' fewer than a filled row.
                        LviJ.SubItems.Add("")
                        LviJ.SubItems.Add("")
                    End If

                    'Ajout du joueur dans la listview de l'équipe'
                    ListViewForm.Items.Add(LviJ)
                Next Line
        End Select

    End Sub



End Class

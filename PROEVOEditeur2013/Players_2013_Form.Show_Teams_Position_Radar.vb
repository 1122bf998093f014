' Fills the player form's team slots, registered-position picture and position ratings from the
' shared player and team tables and from attribute fields held by the form. Afficher_Players_Teams
' takes a player row index and looks up four team memberships in the fixed order club, national,
' classic, other. It shows at most three of them in three slots and enables an edit menu only for
' the slots it fills. Afficher_Position loads the picture for the code in ComboPosEnreg and
' switches the preferred-side combo on or off. Afficher_Radar turns the attribute fields into
' eleven position ratings, writes them to the rating boxes, then calls Afficher_Couleurs_Ratings.
' The team indexes, Sum and the ratings are assigned without Dim, so they live in class fields
' that keep their values after each call.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SI is a row index into Main_Form.Table_Players_2013. Each of the four team columns is
    ''' resolved to a row index in Main_Form.Table_Teams_2013, and every later lookup uses that
    ''' index. A negative result is treated as "no team", so only indexes of zero or more are ever
    ''' used to read team rows.
    ''' </summary>
    Private Sub Afficher_Players_Teams(ByVal SI As Integer)

        ' The results go into the form fields idteam to idteam4 rather than locals, so other code
        ' in the class can read the indexes of the player shown last.
        idteam = Find_IndexTeam_With_Order_Base(Main_Form.Table_Players_2013.Rows(SI)("Team"))
        idteam2 = Find_IndexTeam_With_Order_Base(Main_Form.Table_Players_2013.Rows(SI)("SelNat"))
        idteam3 = Find_IndexTeam_With_Order_Base(Main_Form.Table_Players_2013.Rows(SI)("Classic"))
        idteam4 = Find_IndexTeam_With_Order_Base(Main_Form.Table_Players_2013.Rows(SI)("Other"))

        ' Each team that is found sets its own bit: club 1, national 2, classic 4, other 8. Sum is
        ' therefore a four-bit mask from 0 to 15, and each combination of found teams matches
        ' exactly one Case. For example, a player with club and classic teams and no others gives
        ' 1 + 0 + 4 + 0 = 5.
        Dim L As Integer = 0
        Dim F As Integer = 0
        Dim G As Integer = 0
        Dim H As Integer = 0
        If idteam >= 0 Then
            L = 1
        Else
            L = 0
        End If
        If idteam2 >= 0 Then
            F = 2
        Else
            F = 0
        End If
        If idteam3 >= 0 Then
            G = 4
        Else
            G = 0
        End If
        If idteam4 >= 0 Then
            H = 8
        Else
            H = 0
        End If

        Sum = L + F + G + H

        ' Every case fills the slots in priority order (club, national, classic, other), with the
        ' lowest bit going into slot 1. It blanks the text and sets the panel image to Nothing in
        ' every unused slot, so values from the previously shown player never remain. The shirt
        ' number comes from the column that matches the membership: NumeroClub, NumeroSelNat,
        ' NumeroClassic or Numero_Other.
        Select Case Sum
            ' Cases 1, 2, 4 and 8 have exactly one team. That team always goes in slot 1,
            ' whichever membership it is, and slots 2 and 3 are cleared.
            Case 1
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClub")
                ' The slot 1 panel is not cleared in these branches because this call is given the
                ' team index to refill it.
                Afficher_Logos_Panel_Team1(idteam)

                TextBox_Team2.Text = ""
                TextBox_Nb_Team2.Text = ""
                Panel_Team2.BackgroundImage = Nothing
                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ' Only the slot 1 edit menu is enabled, matching the one filled slot. The menus
                ' disabled here stay that way until a later call enables them.
                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = False
                ContextMenuStrip_Edit_Teams3.Enabled = False
            Case 2
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam2)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroSelNat")
                Afficher_Logos_Panel_Team1(idteam2)

                TextBox_Team2.Text = ""
                TextBox_Nb_Team2.Text = ""
                Panel_Team2.BackgroundImage = Nothing
                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = False
                ContextMenuStrip_Edit_Teams3.Enabled = False
            Case 4
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam3)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClassic")
                Afficher_Logos_Panel_Team1(idteam3)

                TextBox_Team2.Text = ""
                TextBox_Nb_Team2.Text = ""
                Panel_Team2.BackgroundImage = Nothing
                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = False
                ContextMenuStrip_Edit_Teams3.Enabled = False
            Case 8
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam4)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("Numero_Other")
                Afficher_Logos_Panel_Team1(idteam4)

                TextBox_Team2.Text = ""
                TextBox_Nb_Team2.Text = ""
                Panel_Team2.BackgroundImage = Nothing
                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = False
                ContextMenuStrip_Edit_Teams3.Enabled = False
            ' Cases 3, 5, 9, 6, 10 and 12 have two teams. The lower bit fills slot 1 and the
            ' higher bit fills slot 2. For example, 10 = 2 + 8 puts the national team in slot 1
            ' and the other team in slot 2, and only slot 3 is cleared.
            Case 3
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClub")
                Afficher_Logos_Panel_Team1(idteam)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam2)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroSelNat")
                Afficher_Logos_Panel_Team2(idteam2)

                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ' Two slots are filled, so the first two edit menus are enabled and the third is
                ' disabled.
                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = False
            Case 5
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClub")
                Afficher_Logos_Panel_Team1(idteam)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam3)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClassic")
                Afficher_Logos_Panel_Team2(idteam3)

                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = False
            Case 9
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClub")
                Afficher_Logos_Panel_Team1(idteam)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam4)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("Numero_Other")
                Afficher_Logos_Panel_Team2(idteam4)

                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = False
            Case 6
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam2)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroSelNat")
                Afficher_Logos_Panel_Team1(idteam2)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam3)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClassic")
                Afficher_Logos_Panel_Team2(idteam3)

                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = False
            Case 10
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam2)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroSelNat")
                Afficher_Logos_Panel_Team1(idteam2)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam4)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("Numero_Other")
                Afficher_Logos_Panel_Team2(idteam4)

                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = False
            Case 12
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam3)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClassic")
                Afficher_Logos_Panel_Team1(idteam3)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam4)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("Numero_Other")
                Afficher_Logos_Panel_Team2(idteam4)

                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = False
            ' Three teams found: all slots are filled in priority order and all three edit menus
            ' are enabled. With all four teams found, the first three in that order are shown.
            Case 7, 15
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClub")
                Afficher_Logos_Panel_Team1(idteam)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam2)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroSelNat")
                Afficher_Logos_Panel_Team2(idteam2)

                TextBox_Team3.Text = Main_Form.Table_Teams_2013.Rows(idteam3)("Teamname1").ToString
                TextBox_Nb_Team3.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClassic")
                Afficher_Logos_Panel_Team3(idteam3)

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = True
            ' 11 = 1 + 2 + 8, so classic is missing and the other team moves up into slot 3.
            Case 11
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClub")
                Afficher_Logos_Panel_Team1(idteam)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam2)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroSelNat")
                Afficher_Logos_Panel_Team2(idteam2)

                TextBox_Team3.Text = Main_Form.Table_Teams_2013.Rows(idteam4)("Teamname1").ToString
                TextBox_Nb_Team3.Text = Main_Form.Table_Players_2013.Rows(SI)("Numero_Other")
                Afficher_Logos_Panel_Team3(idteam4)

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = True
            ' 13 = 1 + 4 + 8: club, classic and other fill the three slots, and no national team
            ' is shown.
            Case 13
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClub")
                Afficher_Logos_Panel_Team1(idteam)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam3)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClassic")
                Afficher_Logos_Panel_Team2(idteam3)

                TextBox_Team3.Text = Main_Form.Table_Teams_2013.Rows(idteam4)("Teamname1").ToString
                TextBox_Nb_Team3.Text = Main_Form.Table_Players_2013.Rows(SI)("Numero_Other")
                Afficher_Logos_Panel_Team3(idteam4)

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = True
            ' 14 = 2 + 4 + 8: the national team takes slot 1 because there is no club team.
            Case 14
                TextBox_Team1.Text = Main_Form.Table_Teams_2013.Rows(idteam2)("Teamname1").ToString
                TextBox_Nb_Team1.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroSelNat")
                Afficher_Logos_Panel_Team1(idteam2)

                TextBox_Team2.Text = Main_Form.Table_Teams_2013.Rows(idteam3)("Teamname1").ToString
                TextBox_Nb_Team2.Text = Main_Form.Table_Players_2013.Rows(SI)("NumeroClassic")
                Afficher_Logos_Panel_Team2(idteam3)

                TextBox_Team3.Text = Main_Form.Table_Teams_2013.Rows(idteam4)("Teamname1").ToString
                TextBox_Nb_Team3.Text = Main_Form.Table_Players_2013.Rows(SI)("Numero_Other")
                Afficher_Logos_Panel_Team3(idteam4)

                ContextMenuStrip_Edit_Teams1.Enabled = True
                ContextMenuStrip_Edit_Teams2.Enabled = True
                ContextMenuStrip_Edit_Teams3.Enabled = True
            ' Cases 1 to 15 each have their own branch, so this branch runs only for Sum = 0, when
            ' no team was found. Only this branch also clears slot 1's panel and disables every
            ' edit menu.
            Case Else
                TextBox_Team1.Text = ""
                TextBox_Nb_Team1.Text = ""
                Panel_Team1.BackgroundImage = Nothing
                TextBox_Team2.Text = ""
                TextBox_Nb_Team2.Text = ""
                Panel_Team2.BackgroundImage = Nothing
                TextBox_Team3.Text = ""
                TextBox_Nb_Team3.Text = ""
                Panel_Team3.BackgroundImage = Nothing

                ContextMenuStrip_Edit_Teams1.Enabled = False
                ContextMenuStrip_Edit_Teams2.Enabled = False
                ContextMenuStrip_Edit_Teams3.Enabled = False
        End Select

    End Sub
    ''' <summary>
    ''' Reads the registered-position code from ComboPosEnreg's text and loads
    ''' Position_&lt;code&gt;.png from Ressources\Positions under the application's startup folder,
    ''' with backslashes turned into forward slashes. Only the fourteen codes listed have an effect.
    ''' Any other text, including empty, leaves both the picture and the side combo as they were. A
    ''' missing image file makes Image.FromFile throw.
    ''' </summary>
    Private Sub Afficher_Position()
        Dim Pos As String = ComboPosEnreg.Text
        Select Case Pos
            ' The preferred-side combo is enabled only for the six side positions, LB, RB, LMF,
            ' RMF, LWF and RWF. Central positions and GK disable it.
            Case "GK" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_GK.png").Replace("\", "/")) : ComboCotePref.Enabled = False
            Case "SW" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_SW.png").Replace("\", "/")) : ComboCotePref.Enabled = False
            Case "CB" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_CB.png").Replace("\", "/")) : ComboCotePref.Enabled = False
            Case "LB" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_LB.png").Replace("\", "/")) : ComboCotePref.Enabled = True
            Case "RB" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_RB.png").Replace("\", "/")) : ComboCotePref.Enabled = True
            Case "DMF" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_DMF.png").Replace("\", "/")) : ComboCotePref.Enabled = False
            Case "CMF" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_CMF.png").Replace("\", "/")) : ComboCotePref.Enabled = False
            Case "LMF" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_LMF.png").Replace("\", "/")) : ComboCotePref.Enabled = True
            Case "RMF" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_RMF.png").Replace("\", "/")) : ComboCotePref.Enabled = True
            Case "AMF" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_AMF.png").Replace("\", "/")) : ComboCotePref.Enabled = False
            Case "LWF" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_LWF.png").Replace("\", "/")) : ComboCotePref.Enabled = True
            Case "RWF" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_RWF.png").Replace("\", "/")) : ComboCotePref.Enabled = True
            Case "SS" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_SS.png").Replace("\", "/")) : ComboCotePref.Enabled = False
            Case "CF" : PictureBox_Registered_Position.BackgroundImage = Image.FromFile((Application.StartupPath & "\Ressources\Positions\Position_CF.png").Replace("\", "/")) : ComboCotePref.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Uses the attribute fields of the form (Attack, Defence, Stamina, GK_Skill and the others),
    ''' so those fields must hold the current player's values before this runs. Each rating is a
    ''' weighted sum of some of the attributes minus a fixed offset. The result is rounded by
    ''' Math.Round with zero digits, which rounds halves to the nearest even number. There is no
    ''' clamping, so low attributes can give zero or negative ratings.
    ''' </summary>
    Private Sub Afficher_Radar()
        ' Worked example: the CF weights add up to 2.05, so with every attribute at 80 the sum is
        ' 164 − 91.5 = 72.5. That rounds to 72 rather than 73 because halves go to the even
        ' number.
        CF = Math.Round(0.2 * Attack + 0.3 * Body_Balance + 0.2 * Top_Speed + 0.15 * Dribble_Acc + 0.1 * Dribble_Speed + 0.1 * S_P_Acc + 0.1 * S_P_Speed + 0.2 * Shot_Acc + 0.25 * Kicking + 0.15 * Header + 0.15 * Jump + 0.15 * Ball_Ctrl - 91.5, 0)
        SS = Math.Round(0.15 * Attack + 0.1 * Body_Balance + 0.2 * Top_Speed + 0.2 * Dribble_Acc + 0.15 * Dribble_Speed + 0.2 * S_P_Acc + 0.15 * S_P_Speed + 0.25 * Shot_Acc + 0.2 * Kicking + 0.1 * Response + 0.25 * Explosive + 0.2 * Ball_Ctrl - 96.5, 0)
        ' A single wing-forward value is computed and used for both LWF and RWF. No input depends
        ' on the side.
        WF = Math.Round(0.1 * Attack + 0.2 * Body_Balance + 0.1 * Stamina + 0.25 * Top_Speed + 0.25 * Explosive + 0.2 * Dribble_Acc + 0.2 * Dribble_Speed + 0.1 * S_P_Acc + 0.1 * S_P_Speed + 0.15 * L_P_Acc + 0.1 * L_P_Speed + 0.15 * Shot_Acc + 0.2 * Kicking - 89, 0)

        AMF = Math.Round(0.2 * Attack + 0.15 * Body_Balance + 0.2 * Stamina + 0.15 * Top_Speed + 0.25 * Dribble_Acc + 0.15 * Dribble_Speed + 0.25 * S_P_Acc + 0.25 * S_P_Speed + 0.1 * L_P_Acc + 0.1 * L_P_Speed + 0.1 * Kicking + 0.3 * Ball_Ctrl - 99, 0)

        ' The wide-midfield value is likewise shared by LMF and RMF.
        SMF = Math.Round(0.2 * Attack + 0.15 * Body_Balance + 0.2 * Stamina + 0.3 * Top_Speed + 0.25 * Explosive + 0.2 * Dribble_Acc + 0.2 * Dribble_Speed + 0.1 * S_P_Acc + 0.1 * S_P_Speed + 0.25 * L_P_Acc + 0.1 * L_P_Speed + 0.05 * Ball_Ctrl - 89, 0)
        CMF = Math.Round(0.1 * Attack + 0.15 * Defence + 0.2 * Body_Balance + 0.35 * Stamina + 0.3 * Dribble_Acc + 0.25 * Dribble_Speed + 0.2 * S_P_Acc + 0.2 * S_P_Speed + 0.2 * L_P_Acc + 0.15 * L_P_Speed + 0.1 * Ball_Ctrl - 94, 0)

        DMF = Math.Round(0.1 * Attack + 0.25 * Defence + 0.2 * Body_Balance + 0.35 * Stamina + 0.15 * Dribble_Speed + 0.2 * S_P_Acc + 0.2 * S_P_Speed + 0.25 * L_P_Acc + 0.25 * L_P_Speed + 0.15 * Header + 0.05 * Jump + 0.1 * Ball_Ctrl - 96.5, 0)

        ' The side-back formula uses a much smaller offset (75) than the attacking and midfield
        ' ones. Its weights add up to 2.1, so all attributes at 80 give 168 − 75 = 93.
        SB = Math.Round(0.15 * Attack + 0.2 * Defence + 0.15 * Body_Balance + 0.2 * Stamina + 0.2 * Top_Speed + 0.1 * Response + 0.15 * Explosive + 0.25 * Dribble_Acc + 0.25 * Dribble_Speed + 0.2 * S_P_Acc + 0.15 * S_P_Speed - 75, 0)
        ' The CB weights add up to 1.8, so all attributes at 80 give 144 − 65 = 79. SW below has
        ' the same weight total and offset, so both give 79 for uniform attributes and differ only
        ' when Top_Speed, Header or Response differ from the rest.
        CB = Math.Round(0.5 * Defence + 0.45 * Body_Balance + 0.3 * Stamina + 0.1 * Top_Speed + 0.15 * Response + 0.3 * Jump - 65, 0)
        SW = Math.Round(0.45 * Defence + 0.45 * Body_Balance + 0.3 * Stamina + 0.2 * Top_Speed + 0.1 * Header + 0.3 * Jump - 65, 0)

        ' GK relies mainly on GK_Skill and Response. The weights add up to 1.2, so all attributes
        ' at 80 give 96 − 20 = 76.
        GK = Math.Round(0.2 * Body_Balance + 0.35 * Response + 0.15 * Explosive + 0.5 * GK_Skill - 20, 0)

        ' The ratings are written straight into the text boxes and converted implicitly to text.
        TextBox_CF_Rating.Text = CF
        TextBox_SS_Rating.Text = SS

        ' LWF and RWF always show the same number, and so do LMF/RMF and LB/RB below.
        TextBox_LWF_Rating.Text = WF
        TextBox_RWF_Rating.Text = WF

        TextBox_AMF_Rating.Text = AMF

        TextBox_LMF_Rating.Text = SMF
        TextBox_RMF_Rating.Text = SMF

        TextBox_CMF_Rating.Text = CMF

        TextBox_DMF_Rating.Text = DMF

        TextBox_LB_Rating.Text = SB
        TextBox_RB_Rating.Text = SB
        TextBox_CB_Rating.Text = CB

        TextBox_SW_Rating.Text = SW
        TextBox_GK_Rating.Text = GK

        ' This runs only after all fourteen rating boxes hold the new values, so anything it reads
        ' from them reflects the current attributes.
        Afficher_Couleurs_Ratings()
    End Sub
End Class

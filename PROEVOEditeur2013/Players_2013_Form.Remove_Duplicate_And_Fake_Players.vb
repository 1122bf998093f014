Imports System.IO
Imports System.Text

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Menu Options"

    Private Sub RemoveDuplicatePlayersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveDuplicatePlayersToolStripMenuItem.Click


        'On recupere la liste des doublons
        Dim count_duplicate, count_fake As Integer
        Dim OutFile As String
        Dim i, j, Fake_IDPlayer_Roster, ID_Roster As Integer


        'Creation table doublons (ID = Real, Fake_ID = Doublon)
        Dim table_duplicate_players As New DataTable
        table_duplicate_players.Columns.Add("ID", Type.GetType("System.Int32"))
        table_duplicate_players.Columns.Add("Fake_ID", Type.GetType("System.Int32"))


        ' An empty Output_Directory sends the report to the Docs folder under the startup path.
        ' That folder must exist, or the StreamWriter throws.
        If Output_Directory = "" Then
            OutFile = Application.StartupPath() & "\Docs\Duplicate_Players_2013.txt"
        Else
            OutFile = Output_Directory & "\Duplicate_Players_2013.txt"
        End If

        ' False overwrites any earlier report. Encoding.Default writes in the system ANSI code
        ' page.
        Dim sw As New StreamWriter(OutFile & "", False, Encoding.Default)

        sw.WriteLine("# Duplicate Players List" & ControlChars.CrLf & " ")
        sw.WriteLine("# " & My.Application.Info.Title.ToString)
        sw.WriteLine("# " & My.Application.Info.Version.ToString)
        sw.WriteLine("# " & Date.Now)
        sw.WriteLine("# Version OF : " & Version_DLC_OF)
        sw.WriteLine(" ")
        sw.WriteLine("# *******************************************************")
        ' LSet pads or cuts to a fixed width, so names longer than 20 characters are cut in the
        ' report.
        sw.WriteLine(String.Concat(LSet("ID", 10), LSet("Real Player Name", 20), " => " & ControlChars.Tab, LSet("ID", 10), "Duplicate Player Name"))
        sw.WriteLine("# *******************************************************")
        sw.WriteLine(" ")

        Dim dv As New DataView(Main_Form.Table_Players_2013)
        ' In the players table, Fake_ID = 1 flags a fake player. In table_duplicate_players,
        ' Fake_ID holds the duplicate's ID instead.
        dv.RowFilter = "Fake_ID = 1"
        count_fake = dv.Count

        count_duplicate = 0

        'ON AJOUTE LES DOUBLONS DANS LE FICHIER
        'on scroll la liste des doublons
        For i = 0 To count_fake - 1
            'on scroll la liste totale des players
            For j = 0 To Main_Form.Table_Players_2013.Rows.Count - 1
                ' First_ID on a fake row holds the PlayerID of its real player. A fake with no
                ' matching real player is neither listed nor counted, so count_duplicate can be
                ' lower than count_fake.
                If dv.Item(i).Item("First_ID") = Main_Form.Table_Players_2013.Rows(j).Item("PlayerID") Then
                    'on ajoute la ligne dans la table des doublons
                    row = table_duplicate_players.NewRow
                    row.Item("ID") = Main_Form.Table_Players_2013.Rows(j).Item("PlayerID")
                    row.Item("Fake_ID") = dv.Item(i).Item("PlayerID")
                    sw.WriteLine(LSet(Main_Form.Table_Players_2013.Rows(j).Item("PlayerID"), 10) & LSet(Main_Form.Table_Players_2013.Rows(j).Item("Nom"), 20) & " => " & ControlChars.Tab & LSet(dv.Item(i).Item("PlayerID"), 10) & dv.Item(i).Item("Nom"))
                    count_duplicate += 1
                    'on ajoute la ligne dans la table des doublons
                    table_duplicate_players.Rows.Add(row)
                    ' Only Nom changes here, not the Fake_ID filter column, so the view index i
                    ' stays valid. Example: fake "Messi L." paired with real "L. Messi" becomes
                    ' "[Double]Messi L./L. Messi". Running the command again adds a second prefix.
                    dv.Item(i).Item("Nom") = "[Double]" & dv.Item(i).Item("Nom") & "/" & Main_Form.Table_Players_2013.Rows(j).Item("Nom")
                End If
            Next
        Next

        sw.WriteLine(" ")
        sw.WriteLine(count_duplicate & " duplicate players found !")
        sw.Close()

        ' The report and the "[Double]" renames above happen whatever the answer; rosters are only
        ' rewritten on Yes.
        If MessageBox.Show("File with Duplicate Players List has been saved here :" & ControlChars.CrLf _
                           & ControlChars.CrLf & OutFile & ControlChars.CrLf & ControlChars.CrLf & "Do you want to open it now and put reals players in teams instead of fakes ones ?", "Error(s)found", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then

            Dim ProcessView As New Process
            ProcessView.StartInfo.FileName = OutFile
            ' Opening by file name launches whatever program is associated with .txt files.
            ProcessView.Start()


            'OK, MAINTENANT IL FAUT RECUP LA LISTE DES PLAYERS DANS LE ROSTER ET REMPLACER PAS LES REELS PLAYERS
            'On scroll donc la liste des teams as usual
            Dim teamindex As Integer
            ' VB is case-insensitive, so Teamindex and teamindex are the same variable.
            For Teamindex = 0 To Main_Form.Table_Teams_2013.Rows.Count - 1
                Dim TeamID As Integer = Main_Form.Table_Teams_2013.Rows(Teamindex).Item("ID")
                ' An empty result means the team has no roster, and the team is skipped.
                If Find_Index_Rosters(TeamID) <> "" Then
                    ID_Roster = Find_Index_Rosters(TeamID)

                    'on convertit 4 bytes en int
                    For I_Offset = 0 To 31
                        ' Each roster is 32 four-byte player IDs; slot n starts at byte 4*n, so
                        ' slot 31 covers bytes 124 to 127. BitConverter reads them in machine byte
                        ' order.
                        Fake_IDPlayer_Roster = BitConverter.ToInt32(rosters_OF2013(ID_Roster), 4 * I_Offset)
                        'Pour chaque Fake_IDPlayer_Roster de la table des fakes on scroll le roster et pour l'ID correspondant on remplace par l'ID réel
                        'on scroll la table des fakes 
                        For k = 0 To table_duplicate_players.Rows.Count - 1
                            ' All pairs are checked, so if two pairs share a Fake_ID, the later
                            ' one wins.
                            If table_duplicate_players.Rows(k).Item("Fake_ID") = Fake_IDPlayer_Roster Then
                                'on remplace par l'ID du player real
                                Buffer.BlockCopy(BitConverter.GetBytes(table_duplicate_players.Rows(k).Item("ID")), 0, rosters_OF2013(ID_Roster), I_Offset * 4, 4)
                            End If
                        Next
                    Next
                    'on balance dans le data la ligne du roster en data_numbers
                    Buffer.BlockCopy(rosters_OF2013(ID_Roster), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * (ID_Roster), Data_Rosters_Lenght_2013)
                End If
            Next

            'on actualise donc l'affcicahge dans la fenetre players
            FindPlayerInTeamAndClub()

            MessageBox.Show("Fakes Players have been replaced by their originals ones in Teams", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub RemoveFakePlayersNamesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveFakePlayersNamesToolStripMenuItem.Click


        Dim OutFile As String

        Dim i, IndexTeam, IndexSelNat, IndexClassic, IndexOther, teamid, selnatID, classicID, otherID As Integer


        If Output_Directory = "" Then
            OutFile = Application.StartupPath() & "\Docs\Fakes_Players.txt"
        Else
            OutFile = Output_Directory & "\Fakes_Players.txt"
        End If

        Dim sw As New StreamWriter(OutFile & "", False, Encoding.Default)

        sw.WriteLine("# Fakes Players List" & ControlChars.CrLf & " ")
        sw.WriteLine("# " & My.Application.Info.Title.ToString)
        sw.WriteLine("# " & My.Application.Info.Version.ToString)
        sw.WriteLine("# " & Date.Now)
        sw.WriteLine("# Version OF : " & Version_DLC_OF)
        sw.WriteLine(" ")
        sw.WriteLine("# ***************************************************")
        sw.WriteLine(LSet("ID", 10) & "Fake Player Name")
        sw.WriteLine("# ***************************************************")
        sw.WriteLine(" ")
        Dim dv As New DataView(Main_Form.Table_Players_2013)
        dv.RowFilter = "Fake_ID = 1"
        Dim count_players = dv.Count
        For i = 0 To count_players - 1

            teamid = dv.Item(i).Item("Team")
            selnatID = dv.Item(i).Item("SelNat")
            classicID = dv.Item(i).Item("Classic")
            otherID = dv.Item(i).Item("Other")

            ' A negative index means no team was found. A player can therefore be written up to
            ' four times, once per linked team, while the closing count is per player.
            IndexTeam = Find_IndexTeam_With_Order_Base(teamid)
            IndexSelNat = Find_IndexTeam_With_Order_Base(selnatID)
            IndexClassic = Find_IndexTeam_With_Order_Base(classicID)
            IndexOther = Find_IndexTeam_With_Order_Base(otherID)

            If IndexTeam >= 0 Then
                sw.WriteLine(LSet(dv.Item(i).Item("PlayerID"), 10) & LSet(dv.Item(i).Item("Nom"), 20) & Main_Form.Table_Teams_2013.Rows(IndexTeam).Item("Teamname1"))
            End If
            If IndexSelNat >= 0 Then
                sw.WriteLine(LSet(dv.Item(i).Item("PlayerID"), 10) & LSet(dv.Item(i).Item("Nom"), 20) & Main_Form.Table_Teams_2013.Rows(IndexSelNat).Item("Teamname1"))
            End If
            If IndexClassic >= 0 Then
                sw.WriteLine(LSet(dv.Item(i).Item("PlayerID"), 10) & LSet(dv.Item(i).Item("Nom"), 20) & Main_Form.Table_Teams_2013.Rows(IndexClassic).Item("Teamname1"))
            End If
            If IndexOther >= 0 Then
                sw.WriteLine(LSet(dv.Item(i).Item("PlayerID"), 10) & LSet(dv.Item(i).Item("Nom"), 20) & Main_Form.Table_Teams_2013.Rows(IndexOther).Item("Teamname1"))
            End If

        Next
        sw.WriteLine(" ")
        sw.WriteLine(count_players & " fakes players found !")
        sw.Close()

        If MessageBox.Show("File with Fakes Players List has been saved here :" & ControlChars.CrLf _
                           & ControlChars.CrLf & OutFile & ControlChars.CrLf & ControlChars.CrLf & "Do you want to open it now and rename players with their real names ?", "Error(s)found", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then

            Dim ProcessView As New Process
            ProcessView.StartInfo.FileName = OutFile
            ProcessView.Start()


            'OK, MAINTENANT IL FAUT RECUP LA LISTE DES PLAYERS DANS LE ROSTER ET REMPLACER PAS LES REELS PLAYERS

            'On scroll donc la liste des players as usual
            Dim DV1, DV2 As DataView
            DV1 = New DataView()
            DV1.Table = Main_Form.Table_Players_2013
            ' Both views use the same exclusive ID range. DV2 must be sorted on ID, because Find
            ' searches the sort key.
            DV1.RowFilter = "PlayerID > 65536 and PlayerID < 1048576"
            DV1.Sort = "PlayerID ASC"
            Dim counterv1 As Integer = DV1.Count

            DV2 = New DataView()
            DV2.Table = Main_Form.Table_PES_Database_2013
            DV2.RowFilter = "ID > 65536 and ID < 1048576"
            DV2.Sort = "ID ASC"

            Dim index, IDPlayer As Integer
            Dim RealName As String
            For i = 0 To counterv1 - 1
                'on recup l'ID
                IDPlayer = DV1(i)("PlayerID")
                'on le recherche dans la database new PK2
                index = DV2.Find(IDPlayer)

                'on recup le RealName du player et on le met dans DV1
                If index >= 0 Then
                    RealName = DV2(index)("Real_Name")
                    ' The filter and sort use PlayerID, not Nom, so changing Nom leaves row i in
                    ' place.
                    DV1(i)("Nom") = RealName
                    ' The name on the back is the real name in upper case, using the current
                    ' culture's casing rules.
                    DV1(i)("NomDos") = RealName.ToUpper
                End If

            Next

            MessageBox.Show("Fakes Players have been renamed by their originals names !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            'on actualise donc l'affcicahge dans la fenetre players
            AfficherListPlayer()

        End If
    End Sub
#End Region

End Class

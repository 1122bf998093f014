Imports System.Windows.Forms
Imports PROEVOEditeur2013.Parametres_Generaux

Partial Public Class DB_League_Manager_Form
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "League Content"

#Region "-------------- Context Menu Strip --------------"

    ''' <summary>
    ''' Deleting blanks the slot instead of removing it, so tableBlockTmp keeps its row count. The
    ''' selected index is read directly, so this assumes one list item is selected.
    ''' </summary>
    Private Sub DeleteSelectedTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedTeamToolStripMenuItem.Click

        Dim Nb_Teams As Integer
        Dim i, j As Integer

        Nb_Teams = Convert.ToInt32(NUDNbTeams66.Value)

        Dim vueTmp As New DataView(tableBlockTmp)
        Dim Index As Integer

        Dim New_Length As Integer

        ' The data row and the list item are updated together, which keeps the row index and the
        ' list index aligned for later deletes.
        tableBlockTmp.Rows(ListView5.SelectedIndices(0))("ID") = 0
        tableBlockTmp.Rows(ListView5.SelectedIndices(0))("Name") = "-----------"
        ListView5.Items(ListView5.SelectedIndices(0)).SubItems(0).Text = 0
        ListView5.Items(ListView5.SelectedIndices(0)).SubItems(1).Text = "-----------"

        Dim Lenght As Integer
        Dim ID_LG As Integer
        ID_LG = ComboBox_League.SelectedIndex
        Lenght = Table_Leagues_DB.Rows(ID_LG).Item("Lenght")
        ' The new length is two bytes per team, taken from the NUDNbTeams66 counter. For example,
        ' 20 teams gives 40 bytes. If the stored Lenght was 42, OffsetDiff is -2.
        New_Length = NUDNbTeams66.Value * 2
        Dim OffsetDiff As Integer
        OffsetDiff = New_Length - Lenght

        Table_Leagues_DB.Rows(ID_LG).Item("Lenght") = New_Length

        ' Each league after the edited one moves by OffsetDiff, so with -2 every later Offset
        ' drops by 2. Leagues at or before ID_LG are untouched.
        For i = ID_LG + 1 To Nb_Leagues - 1 Step 1
            Table_Leagues_DB.Rows(i).Item("Offset") = Table_Leagues_DB.Rows(i).Item("Offset") + OffsetDiff
        Next

        'Affectation des données de TableBLockTMp dans Block_Leagues_DB
        'On initialise le block de DB pour la Ligue concernée

        ReDim Block_Leagues_DB(ID_LG)(New_Length - 1)
        ' Row i lands at bytes i*2 and i*2+1. Only the first two bytes of the converted value are
        ' copied, in BitConverter's byte order.
        For i = 0 To tableBlockTmp.Rows.Count - 1
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(i).Item("ID")), 0, Block_Leagues_DB(ID_LG), i * 2, 2)
        Next

        ' Rebinding the grid shows the edited table.
        DataGridView16.DataSource = tableBlockTmp
    End Sub

#End Region

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show(DB_League_Manager_Title & vbCrLf & "Version : " & DB_League_Manager_Version & vbCrLf & Editor_Copyright, "About P.E.E.S. | " & DB_League_Manager_Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

#Region "----------- Meta League Content ------------"

    Private Sub Button_Copa_Libertadores_Exhi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Copa_Libertadores_Exhi.Click

        ' Competition row 34 is both read from and rewritten by this handler. The same value is
        ' set again further down.
        Dim ID_Competition As Integer = 34
        tableBlockTmp = New DataTable()
        Dim Col_01 As DataColumn = tableBlockTmp.Columns.Add("ID", Type.GetType("System.Int16"))
        tableBlockTmp.Columns.Add("Name", Type.GetType("System.String"))

        Dim Offset As Integer
        Dim Length As Integer
        Dim NbTeams As Integer

        Offset = Table_Leagues_DB.Rows(ID_Competition).Item("Offset")
        Length = Table_Leagues_DB.Rows(ID_Competition).Item("Lenght")
        ' Two bytes per team, so a Length of 64 gives 32 slots.
        NbTeams = Length / 2

        Dim Team_Name As String = ""

        For i = 0 To NbTeams - 1 Step 1

            Nrow = tableBlockTmp.NewRow
            Dim Item As New ListViewItem
            Dim ID_Team As Integer

            ' Each slot is a 16-bit team ID read at byte i*2 of the competition's current block.
            ID_Team = BitConverter.ToInt16(Block_Leagues_DB(ID_Competition), 0 + (i * 2))
            Nrow("ID") = ID_Team

            ' An ID of 0 marks an empty slot and gets a dashed name without any lookup.
            If ID_Team <> 0 Then
                Team_Name = ""

                'Recherche IDTeam (EN) à partir de ID:
                Dim Vue As New DataView
                Dim SelectedIndex As Integer
                Dim ID_TeamEN_STR As String
                Vue.Table = Main_Form.Table_Teams_2013
                Vue.Sort = "ID"
                ' The view is sorted on ID so Find can locate the team. Find returns -1 when the
                ' ID is absent, and the name then stays empty.
                SelectedIndex = Vue.Find(ID_Team)
                If SelectedIndex >= 0 Then

                    ' The IDTeam value, as text, is then used as a row position in the same team
                    ' table when the localized name is read.
                    ID_TeamEN_STR = Vue(SelectedIndex).Item("IDTeam").ToString

                    ' Language_OF picks the name column. A language matching no case leaves
                    ' Team_Name empty.
                    Select Case Language_OF

                        Case "English"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName1")
                        Case "French"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_French")
                        Case "German"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_German")
                        Case "Italian"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Italian")
                        Case "Spanish"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Spanish")
                        Case "Japanese"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Japanese")
                        Case "Korean"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Korean")
                        Case "Chinese"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Chinese")
                        Case "USA"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_USA")
                        Case "Polish"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Polish")
                        Case "Portugues"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Portugues")
                        Case "Mexican"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Mexican")
                        Case "Russian"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Russian")
                        Case "Greek"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Greek")
                        Case "Swedish"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Swedish")
                        Case "Dutch"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Dutch")
                        Case "Brasilian"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Brasilian")
                        Case "Turkish"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Turkish")
                        Case "Unknown"
                            Team_Name = Main_Form.Table_Teams_2013.Rows(ID_TeamEN_STR).Item("TeamName_Unk")
                    End Select

                End If

                Nrow("Name") = Team_Name

            Else
                Team_Name = "------------"
                Nrow("Name") = Team_Name
            End If

            tableBlockTmp.Rows.Add(Nrow)

        Next

        ' Index 3 is removed before index 2 so that index 2 still refers to the original third
        ' row. The table needs at least four rows here.
        tableBlockTmp.Rows.RemoveAt(3)
        tableBlockTmp.Rows.RemoveAt(2)

        ' The count is reduced for the two removed rows and then grows by one per appended team.
        ' For example, 32 slots become 30, then 70.
        NbTeams += -2
        ' Forty teams are appended from Table_Teams_2013 rows 310 to 349 by position. Each new
        ' row's ID comes from that row's ID column, not from the position.
        For i = 0 To 39 Step 1

            Dim ID_Team As Integer
            ID_Team = i + 310
            NbTeams += 1

            Dim Row As DataRow = tableBlockTmp.NewRow()

            Row("ID") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("ID")

            ' If Language_OF matches no case, Name is left unset on the new row.
            Select Case Language_OF
                Case "English"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName1")
                Case "French"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_French")
                Case "German"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_German")
                Case "Italian"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Italian")
                Case "Spanish"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Spanish")
                Case "Japanese"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Japanese")
                Case "Korean"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Korean")
                Case "Chinese"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Chinese")
                Case "USA"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_USA")
                Case "Polish"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Polish")
                Case "Portugues"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Portugues")
                Case "Mexican"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Mexican")
                Case "Russian"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Russian")
                Case "Greek"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Greek")
                Case "Swedish"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Swedish")
                Case "Dutch"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Dutch")
                Case "Brasilian"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Brasilian")
                Case "Turkish"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Turkish")
                Case "Unknown"
                    Row("Name") = Main_Form.Table_Teams_2013.Rows(ID_Team).Item("TeamName_Unk")
            End Select

            tableBlockTmp.Rows.Add(Row)

        Next

        ID_Competition = 34
        Dim New_Length As Integer
        Dim Old_Length As Integer
        Dim OffsetDiff As Integer

        Old_Length = Table_Leagues_DB.Rows(ID_Competition).Item("Lenght")
        ' Continuing the example, 70 teams give 140 bytes. Against an old length of 64, OffsetDiff
        ' is 76, and that is added to every later league's Offset.
        New_Length = NbTeams * 2

        OffsetDiff = New_Length - Old_Length

        Table_Leagues_DB.Rows(ID_Competition).Item("Lenght") = New_Length

        For i = ID_Competition + 1 To Nb_Leagues - 1 Step 1
            Table_Leagues_DB.Rows(i).Item("Offset") = Table_Leagues_DB.Rows(i).Item("Offset") + OffsetDiff
        Next

        'Affectation des données de TableBLockTMp dans Block_Leagues_DB
        'On initialise le block de DB pour la Ligue concernée

        ReDim Block_Leagues_DB(ID_Competition)(New_Length - 1)
        ' The block is rebuilt from the final table: the kept original slots come first, then the
        ' forty appended IDs, two bytes each.
        For i = 0 To tableBlockTmp.Rows.Count - 1
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(i).Item("ID")), 0, Block_Leagues_DB(ID_Competition), i * 2, 2)
        Next
        ' The league selector is pointed at competition 34 once its data has been rewritten.
        ComboBox_League.SelectedIndex = 34


    End Sub

#End Region

#Region "Declarations"

#End Region

End Class

Imports System.Data.OleDb

Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ComboNation lists the nationalities of Table_Nationalites_2013 in row order, so the imports
    ''' read its SelectedIndex as a row of that table.
    ''' </summary>
    Private Sub FIFAtoPES_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ComboNation.Items.Clear()
        For Each Nation As DataRow In Main_Form.Table_Nationalites_2013.Rows
            ComboNation.Items.Add(Nation("Name_English").ToString)
        Next
    End Sub

    ''' <summary>
    ''' Fills DataSet1 from the FIFA database (FIFA\bdd_fifa.mdb) with the given query.
    ''' </summary>
    Private Function GenererDataSet903(ByVal Requete As String) As DataSet
        Dim Connexion As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data source=" & Application.StartupPath & "\FIFA\bdd_fifa.mdb")
        Dim Donnees As New DataSet
        Dim Adaptateur As New OleDbDataAdapter(Requete, Connexion)
        Adaptateur.Fill(Donnees)
        Return Donnees
    End Function

    ''' <summary>
    ''' Fills DataSet1 from the Football Manager 2009 database (FM09\FM09DB9.0.2.mdb) with the given
    ''' query.
    ''' </summary>
    Private Function GenererDataSet902(ByVal Requete As String) As DataSet
        Dim Connexion As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data source=" & Application.StartupPath & "\FM09\FM09DB9.0.2.mdb")
        Dim Donnees As New DataSet
        Dim Adaptateur As New OleDbDataAdapter(Requete, Connexion)
        Adaptateur.Fill(Donnees)
        Return Donnees
    End Function

    ''' <summary>
    ''' The registered position in the codes of the 2013 players table, as Players_2013_Form's PES
    ''' 2010 import gives them: CWP becomes SW, and SB, WB, SMF and WF take their left or right code
    ''' from the stronger foot.
    ''' </summary>
    Private Function Position_2013(ByVal Position As String) As String
        Dim Cote As String = If(ComboPiedFort.Text = "Left", "L", "R")
        Select Case Position
            Case "CWP"
                Return "SW"
            Case "SB"
                Return Cote & "B"
            Case "WB", "SMF"
                Return Cote & "MF"
            Case "WF"
                Return Cote & "WF"
            Case Else
                Return Position
        End Select
    End Function

    ''' <summary>
    ''' Special abilities of an outfield player: each is ticked when the rating, or the average of
    ''' the ratings, it comes from reaches 16 of 20. The goalkeeper abilities stay unticked.
    ''' </summary>
    Private Sub ConvertSpecialAbilityPlayers()
        CheckBoxDribble.Checked = CInt(TextBoxDribbling.Text) >= 16
        CheckBoxGarderBalDrib.Checked = MOYENNE({CInt(TextBoxDribbling.Text), CInt(TextBoxFirstTouch.Text)}) >= 16
        CheckBoxPlacement.Checked = CInt(TextBoxOffTheBall.Text) >= 16
        CheckBoxReflexe.Checked = CInt(TextBoxAnticipation.Text) >= 16
        CheckBoxLeader.Checked = CInt(TextBoxInfluence.Text) >= 16
        CheckBoxPasseur.Checked = CInt(TextBoxPassing.Text) >= 16
        CheckBoxButeur.Checked = CInt(TextBoxFinishing.Text) >= 16
        CheckBoxBut1vs1.Checked = MOYENNE({CInt(TextBoxFinishing.Text), CInt(TextBoxComposure.Text)}) >= 16
        CheckBoxJoueurPointe.Checked = MOYENNE({CInt(TextBoxStrength.Text), CInt(TextBoxFirstTouch.Text)}) >= 16
        CheckBoxLignes.Checked = MOYENNE({CInt(TextBoxOffTheBall.Text), CInt(TextBoxAnticipation.Text)}) >= 16
        CheckBoxTirCentre.Checked = CInt(TextBoxLongShots.Text) >= 16
        CheckBoxCote.Checked = CInt(TextBoxCrossing.Text) >= 16
        CheckBoxCentre.Checked = CInt(TextBoxCreativity.Text) >= 16
        CheckBoxTirPenalty.Checked = CInt(TextBoxPenTaking.Text) >= 16
        CheckBoxPasseSSCont.Checked = MOYENNE({CInt(TextBoxPassing.Text), CInt(TextBoxFirstTouch.Text)}) >= 16
        CheckBoxExt.Checked = MOYENNE({CInt(TextBoxTechnique.Text), CInt(TextBoxFlair.Text)}) >= 16
        CheckBoxMarquage.Checked = CInt(TextBoxMarking.Text) >= 16
        CheckBoxTacleGlis.Checked = CInt(TextBoxTackling.Text) >= 16
        CheckBoxCouv.Checked = MOYENNE({CInt(TextBoxPositionning.Text), CInt(TextBoxAnticipation.Text)}) >= 16
        CheckBoxDefenLigne.Checked = MOYENNE({CInt(TextBoxPositionning.Text), CInt(TextBoxTeamwork.Text)}) >= 16
        CheckBoxGBTab.Checked = False
        CheckBoxGB1vs1.Checked = False
        CheckBoxToucheLg.Checked = CInt(TextBoxLongThrows.Text) >= 16
    End Sub

    ''' <summary>
    ''' Special abilities of a goalkeeper, on the same 16 of 20 rule from the goalkeeping ratings.
    ''' The outfield abilities stay unticked.
    ''' </summary>
    Private Sub ConvertSpecialAbilityGK()
        CheckBoxDribble.Checked = False
        CheckBoxGarderBalDrib.Checked = False
        CheckBoxPlacement.Checked = CInt(TextBoxPositionning.Text) >= 16
        CheckBoxReflexe.Checked = CInt(TextBoxReflexes.Text) >= 16
        CheckBoxLeader.Checked = CInt(TextBoxInfluence.Text) >= 16
        CheckBoxPasseur.Checked = False
        CheckBoxButeur.Checked = False
        CheckBoxBut1vs1.Checked = False
        CheckBoxJoueurPointe.Checked = False
        CheckBoxLignes.Checked = False
        CheckBoxTirCentre.Checked = False
        CheckBoxCote.Checked = False
        CheckBoxCentre.Checked = False
        CheckBoxTirPenalty.Checked = False
        CheckBoxPasseSSCont.Checked = False
        CheckBoxExt.Checked = False
        CheckBoxMarquage.Checked = False
        CheckBoxTacleGlis.Checked = False
        CheckBoxCouv.Checked = False
        CheckBoxDefenLigne.Checked = False
        CheckBoxGBTab.Checked = MOYENNE({CInt(TextBoxReflexes.Text), CInt(TextBoxAnticipation.Text)}) >= 16
        CheckBoxGB1vs1.Checked = CInt(TextBoxOneonOnes.Text) >= 16
        CheckBoxToucheLg.Checked = CInt(TextBoxThrowing.Text) >= 16
    End Sub

End Class

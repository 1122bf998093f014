' Keeps the player-editing controls of this form visually in step with their values, and adds a
' few small numeric helpers. Each rating up-down is held to 1–99 or 1–8 and recoloured by value
' band. Each ability checkbox turns bold and shows an image on its paired label. Each position
' checkbox adds or removes its code in ComboPosEnreg, and picking a code there enables
' ComboCotePref only for SB, WB, SMF and WF, so a position must be checked before it can be
' chosen. The helper functions compare, sum and average integers: MOYENNE and SOMME return Single,
' and the fixed-arity averages return rounded Integers.
Partial Public Class FIFAtoPES

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Colours the value as the user changes it: 95–99 red, 90–94 orange, 80–89 yellow, 75–79
    ''' green-yellow, and anything lower white.
    ''' </summary>
    Private Sub NUDAgres_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDAgres.ValueChanged
        ' The limits are set again on every change. If the current value lies outside 1–99, the
        ' control clamps it, which raises ValueChanged again and reruns this handler with the
        ' clamped value.
        Me.NUDAgres.Minimum = 1
        Me.NUDAgres.Maximum = 99
        Dim n As Integer
        Dim i As String
        ' Value is a Decimal, so it goes through text here. Integer.Parse accepts only
        ' whole-number text, so this relies on the control holding integer values.
        i = Me.NUDAgres.Value
        n = Integer.Parse(i)
        ' Each band excludes both of its ends, so 95 is red while 94 drops to orange, and 75 is
        ' green-yellow while 74 and everything down to the minimum of 1 end up white.
        If n < 100 And n > 94 Then
            Me.NUDAgres.BackColor = Color.Red
        ElseIf n < 95 And n > 89 Then
            Me.NUDAgres.BackColor = Color.Orange
        ElseIf n < 90 And n > 79 Then
            Me.NUDAgres.BackColor = Color.Yellow
        ElseIf n < 80 And n > 74 Then
            Me.NUDAgres.BackColor = Color.GreenYellow
        Else
            Me.NUDAgres.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Uses the same 1–99 limits and the same five colour bands as NUDAgres, including the re-entry
    ''' when a value is clamped.
    ''' </summary>
    Private Sub NUDMental_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDMental.ValueChanged
        Me.NUDMental.Minimum = 1
        Me.NUDMental.Maximum = 99
        Dim n As Integer
        Dim i As String
        i = Me.NUDMental.Value
        n = Integer.Parse(i)
        If n < 100 And n > 94 Then
            Me.NUDMental.BackColor = Color.Red
        ElseIf n < 95 And n > 89 Then
            Me.NUDMental.BackColor = Color.Orange
        ElseIf n < 90 And n > 79 Then
            Me.NUDMental.BackColor = Color.Yellow
        ElseIf n < 80 And n > 74 Then
            Me.NUDMental.BackColor = Color.GreenYellow
        Else
            Me.NUDMental.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Same limits and bands again; only the control being coloured differs.
    ''' </summary>
    Private Sub NUDTechGB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDTechGB.ValueChanged
        Me.NUDTechGB.Minimum = 1
        Me.NUDTechGB.Maximum = 99
        Dim n As Integer
        Dim i As String
        i = Me.NUDTechGB.Value
        n = Integer.Parse(i)
        If n < 100 And n > 94 Then
            Me.NUDTechGB.BackColor = Color.Red
        ElseIf n < 95 And n > 89 Then
            Me.NUDTechGB.BackColor = Color.Orange
        ElseIf n < 90 And n > 79 Then
            Me.NUDTechGB.BackColor = Color.Yellow
        ElseIf n < 80 And n > 74 Then
            Me.NUDTechGB.BackColor = Color.GreenYellow
        Else
            Me.NUDTechGB.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Same limits and bands as the three handlers above.
    ''' </summary>
    Private Sub NUDJeuEquipe_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDJeuEquipe.ValueChanged
        Me.NUDJeuEquipe.Minimum = 1
        Me.NUDJeuEquipe.Maximum = 99
        Dim n As Integer
        Dim i As String
        i = Me.NUDJeuEquipe.Value
        n = Integer.Parse(i)
        If n < 100 And n > 94 Then
            Me.NUDJeuEquipe.BackColor = Color.Red
        ElseIf n < 95 And n > 89 Then
            Me.NUDJeuEquipe.BackColor = Color.Orange
        ElseIf n < 90 And n > 79 Then
            Me.NUDJeuEquipe.BackColor = Color.Yellow
        ElseIf n < 80 And n > 74 Then
            Me.NUDJeuEquipe.BackColor = Color.GreenYellow
        Else
            Me.NUDJeuEquipe.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Rates on a 1–8 scale and highlights only the top two values: 8 is red, 7 is orange, and 1–6
    ''' stay white.
    ''' </summary>
    Private Sub NUDEndu_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDEndu.ValueChanged
        ' Clamps to 1–8 in the same way as above, so a value of 9 set on the control becomes 8 and
        ' the handler runs a second time.
        Me.NUDEndu.Minimum = 1
        Me.NUDEndu.Maximum = 8
        Dim n As Integer
        Dim i As String
        i = Me.NUDEndu.Value
        n = Integer.Parse(i)
        If n = 8 Then
            Me.NUDEndu.BackColor = Color.Red
        ElseIf n = 7 Then
            Me.NUDEndu.BackColor = Color.Orange
        Else
            Me.NUDEndu.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Follows the same 1–8 scheme as NUDEndu, with 8 red, 7 orange and the rest white.
    ''' </summary>
    Private Sub NUDPrecPiedFai_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPrecPiedFai.ValueChanged
        Me.NUDPrecPiedFai.Minimum = 1
        Me.NUDPrecPiedFai.Maximum = 8
        Dim n As Integer
        Dim i As String
        i = Me.NUDPrecPiedFai.Value
        n = Integer.Parse(i)
        If n = 8 Then
            Me.NUDPrecPiedFai.BackColor = Color.Red
        ElseIf n = 7 Then
            Me.NUDPrecPiedFai.BackColor = Color.Orange
        Else
            Me.NUDPrecPiedFai.BackColor = Color.White
        End If


    End Sub
    ''' <summary>
    ''' Same 1–8 limits and colours as the two handlers above.
    ''' </summary>
    Private Sub NUDFrPiedFai_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDFrPiedFai.ValueChanged
        Me.NUDFrPiedFai.Minimum = 1
        Me.NUDFrPiedFai.Maximum = 8
        Dim n As Integer
        Dim i As String
        i = Me.NUDFrPiedFai.Value
        n = Integer.Parse(i)
        If n = 8 Then
            Me.NUDFrPiedFai.BackColor = Color.Red
        ElseIf n = 7 Then
            Me.NUDFrPiedFai.BackColor = Color.Orange
        Else
            Me.NUDFrPiedFai.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Toggles an ability. Checking shows the box in bold Arial 9 and gives Label62 image 11 from
    ''' its image list. Unchecking puts back the form's font and sets ImageIndex to -1, which shows
    ''' no image. Every checkbox handler down to CheckBoxToucheLg uses this same pattern with its
    ''' own label.
    ''' </summary>
    Private Sub CheckBoxDribble_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDribble.CheckedChanged
        If Me.CheckBoxDribble.Checked = True Then
            ' A new Font object is created each time a box is checked; it is not shared between
            ' checkboxes.
            Me.CheckBoxDribble.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label62.ImageIndex = 11
        Else
            ' Assigning the form's own Font makes the checkbox look like the rest of the form
            ' again.
            Me.CheckBoxDribble.Font = Me.Font
            Me.Label62.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Same toggle; its image marker goes on Label65.
    ''' </summary>
    Private Sub CheckBoxGarderBalDrib_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGarderBalDrib.CheckedChanged
        If Me.CheckBoxGarderBalDrib.Checked = True Then
            Me.CheckBoxGarderBalDrib.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label65.ImageIndex = 11
        Else
            Me.CheckBoxGarderBalDrib.Font = Me.Font
            Me.Label65.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Same toggle paired with Label70, while the next handler uses Label69, so label numbers do
    ''' not follow the order of the checkboxes.
    ''' </summary>
    Private Sub CheckBoxPlacement_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPlacement.CheckedChanged
        If Me.CheckBoxPlacement.Checked = True Then
            Me.CheckBoxPlacement.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label70.ImageIndex = 11
        Else
            Me.CheckBoxPlacement.Font = Me.Font
            Me.Label70.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxReflexe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxReflexe.CheckedChanged
        If Me.CheckBoxReflexe.Checked = True Then
            Me.CheckBoxReflexe.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label69.ImageIndex = 11
        Else
            Me.CheckBoxReflexe.Font = Me.Font
            Me.Label69.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Same toggle; the marker appears on Label74.
    ''' </summary>
    Private Sub CheckBoxLeader_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLeader.CheckedChanged
        If Me.CheckBoxLeader.Checked = True Then
            Me.CheckBoxLeader.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label74.ImageIndex = 11
        Else
            Me.CheckBoxLeader.Font = Me.Font
            Me.Label74.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxPasseur_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPasseur.CheckedChanged
        If Me.CheckBoxPasseur.Checked = True Then
            Me.CheckBoxPasseur.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label73.ImageIndex = 11
        Else
            Me.CheckBoxPasseur.Font = Me.Font
            Me.Label73.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxButeur_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxButeur.CheckedChanged
        If Me.CheckBoxButeur.Checked = True Then
            Me.CheckBoxButeur.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label72.ImageIndex = 11
        Else
            Me.CheckBoxButeur.Font = Me.Font
            Me.Label72.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxBut1vs1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxBut1vs1.CheckedChanged
        If Me.CheckBoxBut1vs1.Checked = True Then
            Me.CheckBoxBut1vs1.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label71.ImageIndex = 11
        Else
            Me.CheckBoxBut1vs1.Font = Me.Font
            Me.Label71.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Same toggle, paired with Label169; this group of abilities counts its labels downward from
    ''' 169 to 166.
    ''' </summary>
    Private Sub CheckBoxJoueurPointe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxJoueurPointe.CheckedChanged
        If Me.CheckBoxJoueurPointe.Checked = True Then
            Me.CheckBoxJoueurPointe.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label169.ImageIndex = 11
        Else
            Me.CheckBoxJoueurPointe.Font = Me.Font
            Me.Label169.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxLignes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLignes.CheckedChanged
        If Me.CheckBoxLignes.Checked = True Then
            Me.CheckBoxLignes.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label168.ImageIndex = 11
        Else
            Me.CheckBoxLignes.Font = Me.Font
            Me.Label168.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxTirCentre_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTirCentre.CheckedChanged
        If Me.CheckBoxTirCentre.Checked = True Then
            Me.CheckBoxTirCentre.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label167.ImageIndex = 11
        Else
            Me.CheckBoxTirCentre.Font = Me.Font
            Me.Label167.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxCote_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCote.CheckedChanged
        If Me.CheckBoxCote.Checked = True Then
            Me.CheckBoxCote.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label166.ImageIndex = 11
        Else
            Me.CheckBoxCote.Font = Me.Font
            Me.Label166.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Same toggle, paired with Label78; the next three handlers use Label77, Label76 and Label75.
    ''' </summary>
    Private Sub CheckBoxCentre_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCentre.CheckedChanged
        If Me.CheckBoxCentre.Checked = True Then
            Me.CheckBoxCentre.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label78.ImageIndex = 11
        Else
            Me.CheckBoxCentre.Font = Me.Font
            Me.Label78.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxTirPenalty_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTirPenalty.CheckedChanged
        If Me.CheckBoxTirPenalty.Checked = True Then
            Me.CheckBoxTirPenalty.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label77.ImageIndex = 11
        Else
            Me.CheckBoxTirPenalty.Font = Me.Font
            Me.Label77.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxPasseSSCont_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPasseSSCont.CheckedChanged
        If Me.CheckBoxPasseSSCont.Checked = True Then
            Me.CheckBoxPasseSSCont.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label76.ImageIndex = 11
        Else
            Me.CheckBoxPasseSSCont.Font = Me.Font
            Me.Label76.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxExt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxExt.CheckedChanged
        If Me.CheckBoxExt.Checked = True Then
            Me.CheckBoxExt.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label75.ImageIndex = 11
        Else
            Me.CheckBoxExt.Font = Me.Font
            Me.Label75.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Same toggle, paired with Label176; the handlers after it run down to Label170.
    ''' </summary>
    Private Sub CheckBoxMarquage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMarquage.CheckedChanged
        If Me.CheckBoxMarquage.Checked = True Then
            Me.CheckBoxMarquage.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label176.ImageIndex = 11
        Else
            Me.CheckBoxMarquage.Font = Me.Font
            Me.Label176.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxTacleGlis_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTacleGlis.CheckedChanged
        If Me.CheckBoxTacleGlis.Checked = True Then
            Me.CheckBoxTacleGlis.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label175.ImageIndex = 11
        Else
            Me.CheckBoxTacleGlis.Font = Me.Font
            Me.Label175.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxCouv_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCouv.CheckedChanged
        If Me.CheckBoxCouv.Checked = True Then
            Me.CheckBoxCouv.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label174.ImageIndex = 11
        Else
            Me.CheckBoxCouv.Font = Me.Font
            Me.Label174.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxDefenLigne_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDefenLigne.CheckedChanged
        If Me.CheckBoxDefenLigne.Checked = True Then
            Me.CheckBoxDefenLigne.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label173.ImageIndex = 11
        Else
            Me.CheckBoxDefenLigne.Font = Me.Font
            Me.Label173.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxGBTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGBTab.CheckedChanged
        If Me.CheckBoxGBTab.Checked = True Then
            Me.CheckBoxGBTab.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label172.ImageIndex = 11
        Else
            Me.CheckBoxGBTab.Font = Me.Font
            Me.Label172.ImageIndex = -1
        End If
    End Sub
    Private Sub CheckBoxGB1vs1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGB1vs1.CheckedChanged
        If Me.CheckBoxGB1vs1.Checked = True Then
            Me.CheckBoxGB1vs1.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label171.ImageIndex = 11
        Else
            Me.CheckBoxGB1vs1.Font = Me.Font
            Me.Label171.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' This is the last ability toggle; its marker goes on Label170.
    ''' </summary>
    Private Sub CheckBoxToucheLg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToucheLg.CheckedChanged
        If Me.CheckBoxToucheLg.Checked = True Then
            Me.CheckBoxToucheLg.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.Label170.ImageIndex = 11
        Else
            Me.CheckBoxToucheLg.Font = Me.Font
            Me.Label170.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Toggles a position. Checking colours the box, bolds it and appends its code to
    ''' ComboPosEnreg; unchecking clears the colour, restores the font and removes the code. CF, SS
    ''' and WF use red, AMF, SMF, CMF, WB and DMF use green, SB, CB and CWP use blue, and GK uses
    ''' yellow.
    ''' </summary>
    Private Sub CheckBoxCF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCF.CheckedChanged
        If Me.CheckBoxCF.Checked = True Then
            Me.CheckBoxCF.BackColor = Color.Red
            Me.CheckBoxCF.Font = New Font("Arial", 9, FontStyle.Bold)
            ' CheckedChanged fires only when the state actually flips, so each Add is followed by
            ' at most one matching Remove. Codes appear in the combo in the order their boxes were
            ' checked.
            Me.ComboPosEnreg.Items.Add("CF")
        Else
            Me.CheckBoxCF.BackColor = Color.Transparent
            Me.CheckBoxCF.Font = Me.Font
            ' Items.Remove deletes the entry equal to "CF", wherever it sits in the list.
            Me.ComboPosEnreg.Items.Remove("CF")
        End If
    End Sub
    Private Sub CheckBoxSS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSS.CheckedChanged
        If Me.CheckBoxSS.Checked = True Then
            Me.CheckBoxSS.BackColor = Color.Red
            Me.CheckBoxSS.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("SS")
        Else
            Me.CheckBoxSS.BackColor = Color.Transparent
            Me.CheckBoxSS.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("SS")
        End If
    End Sub
    Private Sub CheckBoxWF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxWF.CheckedChanged
        If Me.CheckBoxWF.Checked = True Then
            Me.CheckBoxWF.BackColor = Color.Red
            Me.CheckBoxWF.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("WF")
        Else
            Me.CheckBoxWF.BackColor = Color.Transparent
            Me.CheckBoxWF.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("WF")
        End If
    End Sub
    ''' <summary>
    ''' Same add/remove pattern as CheckBoxCF, but the box is coloured green.
    ''' </summary>
    Private Sub CheckBoxAMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxAMF.CheckedChanged
        If Me.CheckBoxAMF.Checked = True Then
            Me.CheckBoxAMF.BackColor = Color.Green
            Me.CheckBoxAMF.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("AMF")
        Else
            Me.CheckBoxAMF.BackColor = Color.Transparent
            Me.CheckBoxAMF.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("AMF")
        End If
    End Sub
    Private Sub CheckBoxSMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSMF.CheckedChanged
        If Me.CheckBoxSMF.Checked = True Then
            Me.CheckBoxSMF.BackColor = Color.Green
            Me.CheckBoxSMF.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("SMF")
        Else
            Me.CheckBoxSMF.BackColor = Color.Transparent
            Me.CheckBoxSMF.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("SMF")
        End If
    End Sub
    Private Sub CheckBoxCMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCMF.CheckedChanged
        If Me.CheckBoxCMF.Checked = True Then
            Me.CheckBoxCMF.BackColor = Color.Green
            Me.CheckBoxCMF.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("CMF")
        Else
            Me.CheckBoxCMF.BackColor = Color.Transparent
            Me.CheckBoxCMF.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("CMF")
        End If
    End Sub
    Private Sub CheckBoxWB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxWB.CheckedChanged
        If Me.CheckBoxWB.Checked = True Then
            Me.CheckBoxWB.BackColor = Color.Green
            Me.CheckBoxWB.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("WB")
        Else
            Me.CheckBoxWB.BackColor = Color.Transparent
            Me.CheckBoxWB.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("WB")
        End If
    End Sub
    Private Sub CheckBoxDMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDMF.CheckedChanged
        If Me.CheckBoxDMF.Checked = True Then
            Me.CheckBoxDMF.BackColor = Color.Green
            Me.CheckBoxDMF.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("DMF")
        Else
            Me.CheckBoxDMF.BackColor = Color.Transparent
            Me.CheckBoxDMF.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("DMF")
        End If
    End Sub
    ''' <summary>
    ''' Same pattern with a blue colour, also used for CB and CWP.
    ''' </summary>
    Private Sub CheckBoxSB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSB.CheckedChanged
        If Me.CheckBoxSB.Checked = True Then
            Me.CheckBoxSB.BackColor = Color.Blue
            Me.CheckBoxSB.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("SB")
        Else
            Me.CheckBoxSB.BackColor = Color.Transparent
            Me.CheckBoxSB.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("SB")
        End If
    End Sub
    Private Sub CheckBoxCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCB.CheckedChanged
        If Me.CheckBoxCB.Checked = True Then
            Me.CheckBoxCB.BackColor = Color.Blue
            Me.CheckBoxCB.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("CB")
        Else
            Me.CheckBoxCB.BackColor = Color.Transparent
            Me.CheckBoxCB.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("CB")
        End If
    End Sub
    Private Sub CheckBoxCWP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCWP.CheckedChanged
        If Me.CheckBoxCWP.Checked = True Then
            Me.CheckBoxCWP.BackColor = Color.Blue
            Me.CheckBoxCWP.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("CWP")
        Else
            Me.CheckBoxCWP.BackColor = Color.Transparent
            Me.CheckBoxCWP.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("CWP")
        End If
    End Sub
    ''' <summary>
    ''' GK is the only position coloured yellow; otherwise it behaves like the others.
    ''' </summary>
    Private Sub CheckBoxGK_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGK.CheckedChanged
        If Me.CheckBoxGK.Checked = True Then
            Me.CheckBoxGK.BackColor = Color.Yellow
            Me.CheckBoxGK.Font = New Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("GK")
        Else
            Me.CheckBoxGK.BackColor = Color.Transparent
            Me.CheckBoxGK.Font = Me.Font
            Me.ComboPosEnreg.Items.Remove("GK")
        End If
    End Sub
    ''' <summary>
    ''' Maps the selected code to a number: GK 0, CB 1, SWP or CWP 2, DMF 5, CMF 8, AMF 11, SS 14,
    ''' CF 15, SB 16, WB 17, SMF 18, WF 19. The preferred-side combo is enabled only for SB, WB, SMF
    ''' and WF, and disabled for every other listed code.
    ''' </summary>
    Private Sub ComboPosEnreg_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboPosEnreg.SelectedIndexChanged
        Dim Poste_Joueur As Integer
        Dim i As String
        Dim n As Integer
        ' n is -1 when nothing is selected; the Select Case below works on the item text, not on
        ' the index.
        n = Me.ComboPosEnreg.SelectedIndex
        ' SelectedItem is Nothing when no entry is selected. Nothing matches none of the codes, so
        ' ComboCotePref keeps whatever enabled state it already had.
        i = Me.ComboPosEnreg.SelectedItem
        Select Case i
            Case "GK"
                Poste_Joueur = 0
                Me.ComboCotePref.Enabled = False
            ' SWP and CWP share the value 2, and both disable the side choice.
            Case "SWP", "CWP"
                Poste_Joueur = 2
                Me.ComboCotePref.Enabled = False
            Case "CB"
                Poste_Joueur = 1
                Me.ComboCotePref.Enabled = False
            Case "SB"
                Poste_Joueur = 16
                Me.ComboCotePref.Enabled = True
            Case "DMF"
                Poste_Joueur = 5
                Me.ComboCotePref.Enabled = False
            Case "WB"
                Poste_Joueur = 17
                Me.ComboCotePref.Enabled = True
            Case "CMF"
                Poste_Joueur = 8
                Me.ComboCotePref.Enabled = False
            Case "SMF"
                Poste_Joueur = 18
                Me.ComboCotePref.Enabled = True
            Case "AMF"
                Poste_Joueur = 11
                Me.ComboCotePref.Enabled = False
            Case "WF"
                Poste_Joueur = 19
                Me.ComboCotePref.Enabled = True
            Case "SS"
                Poste_Joueur = 14
                Me.ComboCotePref.Enabled = False
            Case "CF"
                Poste_Joueur = 15
                Me.ComboCotePref.Enabled = False
        End Select


    End Sub
    ''' <summary>
    ''' Index 0 shows red and index 1 orange. Any other index, including -1 when nothing is
    ''' selected, shows white.
    ''' </summary>
    Private Sub ComboFreqBles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboFreqBles.SelectedIndexChanged
        Dim i As Integer
        i = Me.ComboFreqBles.SelectedIndex
        Select Case i
            Case 0
                Me.ComboFreqBles.BackColor = Color.Red
            Case 1
                Me.ComboFreqBles.BackColor = Color.Orange
            Case Else
                Me.ComboFreqBles.BackColor = Color.White
        End Select
    End Sub
    ''' <summary>
    ''' Colours the corner value text by band: 16–20 blue, 11–15 dark blue, 6–10 gray, 1–5 light
    ''' gray.
    ''' </summary>
    Private Sub TextBoxCorners_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCorners.TextChanged
        Dim n As Integer
        Dim i As String
        i = Me.TextBoxCorners.Text
        ' Text that is not numeric, such as an empty box, returns early and leaves the colour as
        ' it was.
        If Not IsNumeric(i) Then Exit Sub
        ' The implicit conversion rounds fractional text half to even, so "12.5" gives 12. Numeric
        ' text beyond the Integer range, such as "9999999999", throws an OverflowException here.
        n = i
        If n >= 16 And n <= 20 Then
            Me.TextBoxCorners.ForeColor = Color.Blue
        ElseIf n >= 11 And n <= 15 Then
            Me.TextBoxCorners.ForeColor = Color.DarkBlue
        ElseIf n >= 6 And n <= 10 Then
            Me.TextBoxCorners.ForeColor = Color.Gray
        ElseIf n > 0 And n <= 5 Then
            Me.TextBoxCorners.ForeColor = Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' Picks one of two results: it returns ValueMax when Moyenne is strictly greater than Value,
    ''' otherwise ValueMin. For example, SI(80.5, 80, 2, 1) returns 2, while SI(80, 80, 2, 1)
    ''' returns 1 because a tie goes to ValueMin.
    ''' </summary>
    Public Function SI(ByVal Moyenne As Single, ByVal Value As Single, ByVal ValueMax As Integer, ByVal ValueMin As Integer) As Integer
        If Moyenne > Value = True Then
            Return ValueMax
        Else : Return ValueMin
        End If
    End Function

    ''' <summary>
    ''' Returns the arithmetic mean of nb as a Single. Integer.ToString always yields digits, so the
    ''' test below admits every element and DivMoyenne ends equal to nb.Length. For {70, 80, 85} the
    ''' sum is 235 and the result is 235 / 3 ≈ 78.33.
    ''' </summary>
    Public Function MOYENNE(ByVal nb() As Integer) As Single
        Dim nbMax As Integer = nb.Length
        Dim i As Integer
        Dim DivMoyenne As Integer
        Dim SommeTotale As Integer
        Dim Result As Single


        For i = 0 To nbMax - 1
            If nb(i).ToString <> "" Then
                DivMoyenne = DivMoyenne + 1
                SommeTotale = SommeTotale + nb(i)
            End If
        Next

        ' The / operator divides as Double even for Integer operands, so the fraction is kept
        ' before narrowing to Single. An empty array gives 0 / 0, which is NaN rather than an
        ' exception.
        Result = SommeTotale / DivMoyenne

        Return Result

    End Function

    ''' <summary>
    ''' Returns the sum of nb as a Single, using the same loop as MOYENNE. {3, 4, 5} gives 12, and
    ''' an empty array gives 0.
    ''' </summary>
    Public Function SOMME(ByVal nb() As Integer) As Single
        Dim nbMax As Integer = nb.Length
        Dim i As Integer
        Dim Som As Integer

        For i = 0 To nbMax - 1
            If nb(i).ToString <> "" Then
                Som = Som + nb(i)
            End If
        Next

        ' Assigning to the function name sets the value returned at End Function.
        SOMME = Som

    End Function
    ''' <summary>
    ''' Averages two values as an Integer. The / yields a Double, and storing it in RetVal rounds
    ''' half to even, so (80, 81) gives 80.5 → 80 while (81, 82) gives 81.5 → 82.
    ''' </summary>
    Function Moyenne2(ByVal nb1 As Integer, ByVal nb2 As Integer) As Integer
        Dim RetVal As Integer
        RetVal = (nb1 + nb2) / 2
        Return RetVal
    End Function
    ''' <summary>
    ''' Uses the same rounding for three values: (70, 71, 71) sums to 212, and 212 / 3 ≈ 70.67
    ''' rounds to 71.
    ''' </summary>
    Function Moyenne3(ByVal nb1 As Integer, ByVal nb2 As Integer, ByVal nb3 As Integer) As Integer
        Dim RetVal As Integer
        RetVal = (nb1 + nb2 + nb3) / 3
        Return RetVal
    End Function
    ''' <summary>
    ''' Uses the same rounding for four values: (1, 2, 3, 4) gives 10 / 4 = 2.5, which rounds to the
    ''' even 2, while (1, 2, 3, 5) gives 2.75 → 3.
    ''' </summary>
    Function Moyenne4(ByVal nb1 As Integer, ByVal nb2 As Integer, ByVal nb3 As Integer, ByVal nb4 As Integer) As Integer
        Dim RetVal As Integer
        RetVal = (nb1 + nb2 + nb3 + nb4) / 4
        Return RetVal
    End Function
End Class

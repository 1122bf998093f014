''' <summary>
''' Lists the stadiums of Table_Stadiums_2013 and renames them. The table is filled from the game
''' executable in Database Mode (Main's Lire_Stadiums_DB) or from the option file by
''' Lire_Stadiums_OF; Save_Stadiums_OF writes the names back into the option file buffer src.
''' </summary>
Public Class Stadiums_2013_Form

    Private Sub Stadiums_2013_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Afficher_Stadiums()
    End Sub

    ''' <summary>
    ''' Reads the NB_Stadiums_OF_2013 records of Data_Stadiums_Lenght_2013 bytes from
    ''' Offset_Stadiums_OF_2013 in src, each into its own array of stadiums_OF2013. Clearing first
    ''' makes a reload replace the rows.
    ''' </summary>
    Public Sub Lire_Stadiums_OF()
        Main_Form.Table_Stadiums_2013.Clear()

        For i As Integer = 0 To NB_Stadiums_OF_2013 - 1
            ReDim stadiums_OF2013(i)(Data_Stadiums_Lenght_2013 - 1)
            Buffer.BlockCopy(src, Offset_Stadiums_OF_2013 + Data_Stadiums_Lenght_2013 * i, stadiums_OF2013(i), 0, Data_Stadiums_Lenght_2013)
            Stadium13.StadiumData = stadiums_OF2013(i)

            Dim row As DataRow = Main_Form.Table_Stadiums_2013.NewRow
            row("Index") = i
            row("ID") = i
            row("Nom") = Stadium13.Stadium_Name
            Main_Form.Table_Stadiums_2013.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' Writes each row's name into its record and the record back into src at its place. A name is
    ''' written only when it changed, so an untouched record keeps every byte it was read with.
    ''' </summary>
    Public Sub Save_Stadiums_OF()
        For i As Integer = 0 To Main_Form.Table_Stadiums_2013.Rows.Count - 1
            Dim Nom As String = Main_Form.Table_Stadiums_2013.Rows(i)("Nom").ToString
            Stadium13.StadiumData = stadiums_OF2013(i)
            If Stadium13.Stadium_Name <> Nom Then Stadium13.Stadium_Name = Nom
            Buffer.BlockCopy(stadiums_OF2013(i), 0, src, Offset_Stadiums_OF_2013 + Data_Stadiums_Lenght_2013 * i, Data_Stadiums_Lenght_2013)
        Next
    End Sub

    Private Sub Afficher_Stadiums()
        ToolStripListStadiums.Items.Clear()
        For i As Integer = 0 To Main_Form.Table_Stadiums_2013.Rows.Count - 1
            ToolStripListStadiums.Items.Add(Main_Form.Table_Stadiums_2013.Rows(i)("Nom"))
        Next
        ToolStripStatusLabelNumberStadiums.Text = ToolStripListStadiums.Items.Count & " stadiums"
        Button_Accept_Stadium.Enabled = False
        If ToolStripListStadiums.Items.Count > 0 Then ToolStripListStadiums.SelectedIndex = 0
    End Sub

    Private Sub ToolStripListStadiums_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripListStadiums.SelectedIndexChanged
        If ToolStripListStadiums.SelectedIndex < 0 Then Exit Sub
        Dim row As DataRow = Main_Form.Table_Stadiums_2013.Rows(ToolStripListStadiums.SelectedIndex)

        TextBox_Stadium_ID.Text = row("ID").ToString
        TextBox_Stadium_Name.Text = row("Nom").ToString
        TextBox_Stadium_Seats.Text = row("Seats").ToString
        TextBox_Stadium_Construction.Text = row("Construction").ToString
        Button_Accept_Stadium.Enabled = True
    End Sub

    ''' <summary>
    ''' Renames the picked stadium. A name field holds 30 bytes.
    ''' </summary>
    Private Sub Button_Accept_Stadium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept_Stadium.Click
        If System.Text.Encoding.UTF8.GetByteCount(TextBox_Stadium_Name.Text) > 30 Then
            MessageBox.Show("The name is too long !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim index As Integer = ToolStripListStadiums.SelectedIndex
        Main_Form.Table_Stadiums_2013.Rows(index)("Nom") = TextBox_Stadium_Name.Text
        ToolStripListStadiums.Items(index) = TextBox_Stadium_Name.Text
    End Sub

End Class

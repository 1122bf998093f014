''' <summary>
''' Lists the balls of Table_Balls_2013, filtered by brand, and edits the picked ball's name, ID,
''' brand and selection flag. Lire_Balls_DB fills the table from Balls_dt04_Unz and Save_Balls_DB
''' writes it back there; the file is written by Main's save.
''' </summary>
Public Class Balls_2013_Form

    ''' <summary>
    ''' The rows shown in ToolStripListBalls, in list order, so a list index names its table row
    ''' whatever the filter.
    ''' </summary>
    Dim vue_triee As DataView

    Private Sub Balls_2013_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Moving from -1 to 0 raises SelectedIndexChanged, which fills the list with every ball.
        ToolStripComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The balls block is entry 0 of the container: its offset at 8 and its length at 12. Each
    ''' record is Data_Balls_Lenght_2013 bytes and gets its own array in balls_OF2013, which holds
    ''' 101 records. Clearing first makes a reload replace the rows.
    ''' </summary>
    Public Sub Lire_Balls_DB()
        Main_Form.Table_Balls_2013.Clear()

        Offset_DB_04_Balls_2013 = CInt(BitConverter.ToUInt32(Balls_dt04_Unz, &H8))
        Dim Lenght As Integer = CInt(BitConverter.ToUInt32(Balls_dt04_Unz, &HC))
        ReDim Balls_Data_OF2013(Lenght - 1)
        Buffer.BlockCopy(Balls_dt04_Unz, Offset_DB_04_Balls_2013, Balls_Data_OF2013, 0, Lenght)

        For i As Integer = 0 To Lenght \ Data_Balls_Lenght_2013 - 1
            ReDim balls_OF2013(i)(Data_Balls_Lenght_2013 - 1)
            Buffer.BlockCopy(Balls_Data_OF2013, Data_Balls_Lenght_2013 * i, balls_OF2013(i), 0, Data_Balls_Lenght_2013)
            Balls13.BallsData = balls_OF2013(i)

            Dim row As DataRow = Main_Form.Table_Balls_2013.NewRow
            ' Index is the 1-based position in the file, as the Leagues ball lists number them.
            row("Index") = i + 1
            row("ID") = Balls13.ID
            row("Nom") = Balls13.Name
            row("Brand") = Balls13.Brand
            row("Visible") = Balls13.Visible
            row("ID3") = Balls13.ID3
            Main_Form.Table_Balls_2013.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' Writes each row back into its record and the record into Balls_dt04_Unz at its place. A name
    ''' is written only when it changed, so an untouched record keeps every byte it was read with.
    ''' </summary>
    Public Sub Save_Balls_DB()
        For i As Integer = 0 To Main_Form.Table_Balls_2013.Rows.Count - 1
            Dim row As DataRow = Main_Form.Table_Balls_2013.Rows(i)
            Balls13.BallsData = balls_OF2013(i)
            If Balls13.Name <> row("Nom").ToString Then Balls13.Name = row("Nom").ToString
            Balls13.ID = CInt(row("ID"))
            Balls13.Brand = row("Brand").ToString
            Balls13.Visible = CBool(row("Visible"))
            Buffer.BlockCopy(balls_OF2013(i), 0, Balls_dt04_Unz, Offset_DB_04_Balls_2013 + Data_Balls_Lenght_2013 * i, Data_Balls_Lenght_2013)
        Next
    End Sub

    ''' <summary>
    ''' Item 0 lists every ball; the others list the balls of the brand they name.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        vue_triee = New DataView(Main_Form.Table_Balls_2013)
        vue_triee.Sort = "Index ASC"
        If ToolStripComboBox1.SelectedIndex > 0 Then
            vue_triee.RowFilter = "Brand = '" & ToolStripComboBox1.SelectedItem.ToString.Replace("'", "''") & "'"
        End If

        ToolStripListBalls.Items.Clear()
        For j As Integer = 0 To vue_triee.Count - 1
            ToolStripListBalls.Items.Add(vue_triee(j)("Nom"))
        Next
        ToolStripStatusLabelNumberBalls.Text = ToolStripListBalls.Items.Count & " balls found "
        Button_Accept_Balls.Enabled = False
        If ToolStripListBalls.Items.Count > 0 Then ToolStripListBalls.SelectedIndex = 0
    End Sub

    Private Sub ToolStripListBalls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripListBalls.SelectedIndexChanged
        If ToolStripListBalls.SelectedIndex < 0 Then Exit Sub
        Dim row As DataRowView = vue_triee(ToolStripListBalls.SelectedIndex)

        TextBox_Balls_ID.Text = row("ID").ToString
        TextBox_Balls_Name.Text = row("Nom").ToString
        ComboBox_Balls_Brand.SelectedItem = row("Brand").ToString
        CheckBox_Balls_Visible.Checked = CBool(row("Visible"))
        ToolStripLabel_Slot.Text = "Ball : " & row("Index").ToString
        Button_Accept_Balls.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the boxes to the picked row. The ID must be a number from 0 to 65535 and the name fit
    ''' in 63 bytes, the sizes of their fields.
    ''' </summary>
    Private Sub Button_Accept_Balls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept_Balls.Click
        Dim ID As Integer
        If Not Integer.TryParse(TextBox_Balls_ID.Text, ID) OrElse ID < 0 OrElse ID > 65535 Then
            MessageBox.Show("The ID must be a number from 0 to 65535 !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The name field is 64 bytes and keeps a closing zero.
        If System.Text.Encoding.UTF8.GetByteCount(TextBox_Balls_Name.Text) > 63 Then
            MessageBox.Show("The name is too long !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim index As Integer = ToolStripListBalls.SelectedIndex
        Dim row As DataRow = vue_triee(index).Row
        row("ID") = ID
        row("Nom") = TextBox_Balls_Name.Text
        row("Brand") = If(ComboBox_Balls_Brand.SelectedItem Is Nothing, "", ComboBox_Balls_Brand.SelectedItem.ToString)
        row("Visible") = CheckBox_Balls_Visible.Checked

        ' Under a brand filter the ball may have left the brand shown, so the list is rebuilt.
        If ToolStripComboBox1.SelectedIndex > 0 Then
            ToolStripComboBox1_SelectedIndexChanged(sender, e)
        Else
            ToolStripListBalls.Items(index) = TextBox_Balls_Name.Text
        End If
    End Sub

End Class

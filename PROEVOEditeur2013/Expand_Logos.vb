Imports System.Text

''' <summary>
''' Reads the 128x128 logos file (Flags_128_dt04) into Table_Logos_128 and Block_Logos_128, and
''' grows it to the count in NUD_Nb_Logos, each new logo a copy of the first one. The file is
''' rebuilt from the table by Main's Save_Logos128_Data_From_DB when logos are added and when the
''' files are saved.
''' </summary>
Public Class Expand_Logos

    Private Sub Expand_Logos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "P.E.E.S. | Expand Logos Wizard " & Expand_Logos_Wizard_Version
        Afficher_Logos()
    End Sub

    ''' <summary>
    ''' Layout, offsets counting from byte 16: the logo count (2 bytes) at 16, then from 24 one
    ''' 12-byte entry per logo (texture offset, texture length, name offset). A logo with offset 0 is
    ''' empty. Names are UTF-8, ended by a zero byte.
    ''' </summary>
    Public Sub Load_Logos128_Data_From_DB()
        Main_Form.Table_Logos_128.Clear()
        NB_Teams_Logos_128_2013 = BitConverter.ToUInt16(Flags_128_dt04, 16)

        For i As Integer = 0 To NB_Teams_Logos_128_2013 - 1
            Dim Offset As UInteger = BitConverter.ToUInt32(Flags_128_dt04, 24 + i * 12)
            Dim Lenght As UInteger = BitConverter.ToUInt32(Flags_128_dt04, 28 + i * 12)
            Dim Offset_Text As UInteger = BitConverter.ToUInt32(Flags_128_dt04, 32 + i * 12)

            Dim row As DataRow = Main_Form.Table_Logos_128.NewRow
            row("Index") = i
            row("Offset") = Offset
            row("Lenght") = Lenght
            row("Offset_Text") = Offset_Text
            If Offset = 0 Then
                row("Text") = ""
                Block_Logos_128(i) = New Byte() {}
            Else
                Dim Debut As Integer = CInt(Offset_Text) + 16
                Dim Fin As Integer = Array.IndexOf(Flags_128_dt04, CByte(0), Debut)
                If Fin < 0 Then Fin = Flags_128_dt04.Length
                row("Text") = Encoding.UTF8.GetString(Flags_128_dt04, Debut, Fin - Debut)
                ReDim Block_Logos_128(i)(CInt(Lenght) - 1)
                Buffer.BlockCopy(Flags_128_dt04, CInt(Offset) + 16, Block_Logos_128(i), 0, CInt(Lenght))
            End If
            Main_Form.Table_Logos_128.Rows.Add(row)
        Next
    End Sub

    Private Sub Afficher_Logos()
        DataGridView2.DataSource = Main_Form.Table_Logos_128
        Button_Add_Logos.Enabled = Main_Form.Table_Logos_128.Rows.Count > 0
        ' The count can only grow, up to the logos Block_Logos_128 holds.
        NUD_Nb_Logos.Maximum = Block_Logos_128.Length
        NUD_Nb_Logos.Minimum = Main_Form.Table_Logos_128.Rows.Count
        NUD_Nb_Logos.Value = Main_Form.Table_Logos_128.Rows.Count
    End Sub

    Private Shared Function Arrondi_16(ByVal Valeur As Integer) As Integer
        Return ((Valeur + 15) \ 16) * 16
    End Function

    ''' <summary>
    ''' New logos are copies of the first logo that has a texture, named emblem_8080_ and the next
    ''' free emblem ID. Then every texture and every name is placed again: the textures right after
    ''' the grown entry list, the names after the textures, each on a 16-byte boundary.
    ''' </summary>
    Public Sub Expand_Nb_Logos()
        Dim Table As DataTable = Main_Form.Table_Logos_128
        Dim Nb_Logos As Integer = Table.Rows.Count
        Dim Nb_Logos_Wanted As Integer = CInt(NUD_Nb_Logos.Value)

        Dim Modele As Integer = -1
        Dim Dernier_ID As Integer = 0
        For i As Integer = 0 To Nb_Logos - 1
            Dim Nom As String = Table.Rows(i)("Text").ToString
            Dim ID As Integer
            If Modele < 0 AndAlso CUInt(Table.Rows(i)("Offset")) <> 0 Then Modele = i
            If Nom.StartsWith("emblem_8080_") AndAlso Nom.Length >= 16 AndAlso Integer.TryParse(Nom.Substring(12, 4), ID) Then
                Dernier_ID = Math.Max(Dernier_ID, ID)
            End If
        Next
        If Modele < 0 Then Exit Sub

        For i As Integer = Nb_Logos To Nb_Logos_Wanted - 1
            Dernier_ID += 1
            Block_Logos_128(i) = CType(Block_Logos_128(Modele).Clone(), Byte())
            Dim row As DataRow = Table.NewRow
            row("Index") = i
            row("Offset") = 1UI
            row("Lenght") = CUInt(Block_Logos_128(i).Length)
            row("Offset_Text") = 0UI
            row("Text") = "emblem_8080_" & Dernier_ID.ToString("0000")
            Table.Rows.Add(row)
        Next

        Dim Position As Integer = Arrondi_16(8 + Nb_Logos_Wanted * 12)
        For Each row As DataRow In Table.Rows
            If CUInt(row("Offset")) <> 0 Then
                row("Offset") = CUInt(Position)
                Position = Arrondi_16(Position + CInt(row("Lenght")))
            End If
        Next
        For Each row As DataRow In Table.Rows
            If CUInt(row("Offset")) <> 0 Then
                row("Offset_Text") = CUInt(Position)
                Position = Arrondi_16(Position + Encoding.UTF8.GetByteCount(row("Text").ToString) + 1)
            End If
        Next

        NB_Teams_Logos_128_2013 = Nb_Logos_Wanted
        Add_Teams_Manager_2013.Update_Table_Logos_2013()
        Main_Form.Save_Logos128_Data_From_DB()
        If Teams_Form IsNot Nothing AndAlso Not Teams_Form.IsDisposed Then Teams_Form.Charger_ComboBox_Logos()
    End Sub

    Private Sub Button_Add_Logos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add_Logos.Click
        If NUD_Nb_Logos.Value > Main_Form.Table_Logos_128.Rows.Count Then
            Expand_Nb_Logos()
            Afficher_Logos()
            MessageBox.Show("Logos added !" & vbCrLf & "They are written with the files on the next save.", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Button_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Quit.Click
        Me.Close()
    End Sub

End Class

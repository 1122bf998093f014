Imports System.IO

Partial Public Class IMG_Explorer_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the files of an unpacked "Packed Multi Files" slot. Unpacking drops the 16-byte header
    ''' that the plain form keeps in front of the same container, so the list is read from the plain
    ''' form (the slot's header marked stored plain, then the unpacked bytes), which is also where
    ''' the listed offsets point.
    ''' </summary>
    Private Sub Read_Packed_Multi_Files(ByVal source() As Byte, ByVal slot As Integer)
        Dim Plain(source.Length + 15) As Byte
        Buffer.BlockCopy(SubFile_Niveau_0, 0, Plain, 0, 16)
        Plain(2) = 0
        Buffer.BlockCopy(source, 0, Plain, 16, source.Length)
        Source_HexEditor = Plain
        Read_Multi_Files(Plain, slot)
    End Sub

    ''' <summary>
    ''' Shows the file picked in the list of a multi-files slot in the hex view, read at its offset
    ''' in the slot: packed files unpacked, a zlib file inflated when "Show uncompress subfile" is
    ''' checked, any other file as stored.
    ''' </summary>
    Private Sub ImageListBoxControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageListBoxControl1.SelectedIndexChanged
        Dim sel As Integer = ImageListBoxControl1.SelectedIndex
        If sel < 0 Then Exit Sub
        Dim _start As Integer = CInt(Main_Form.Table_Open_IMG2_File.Rows(sel).Item("Offset"))
        Dim _length As Integer = CInt(Main_Form.Table_Open_IMG2_File.Rows(sel).Item("Taille"))
        SubFile_Niveau_1 = New Byte(Math.Max(_length, 1) - 1) {}
        Dim Slot As New MemoryStream(Source_HexEditor)
        Slot.Seek(_start, SeekOrigin.Begin)
        Slot.Read(SubFile_Niveau_1, 0, _length)
        Select Case Main_Form.Table_Open_IMG2_File.Rows(sel).Item("Type").ToString
            Case "Packed File", "Packed Multi Files"
                Unz_SubFile_Niveau_1 = New PESLib.Misc.Zlib().DeCompress(SubFile_Niveau_1)
            Case "Zlib High Compressed File"
                If ToolStripButton1.Checked Then mZlib.Uncompress(SubFile_Niveau_1, Unz_SubFile_Niveau_1) Else Unz_SubFile_Niveau_1 = SubFile_Niveau_1
            Case Else
                Unz_SubFile_Niveau_1 = SubFile_Niveau_1
        End Select
        HexBox1.ByteProvider = New Be.Windows.Forms.DynamicByteProvider(Unz_SubFile_Niveau_1)
    End Sub

    ''' <summary>Selects and shows the slot whose number is typed in the search box.</summary>
    Private Sub TextEdit_Search_Slot_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit_Search_Slot.KeyUp
        Dim Slot As Integer
        If Integer.TryParse(TextEdit_Search_Slot.Text, Slot) AndAlso Slot >= 0 AndAlso Slot < ListViewIMG.Items.Count Then
            ListViewIMG.SelectedIndices.Clear()
            ListViewIMG.Items(Slot).Selected = True
            ListViewIMG.EnsureVisible(Slot)
        End If
    End Sub

End Class

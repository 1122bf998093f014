' The code writes one team's edited squad back into packed byte buffers and lets the user drag
' items within a list view. For a team index, one routine takes that team's roster and number
' slices from Rosters_Numbers_Data_OF2013, overwrites player IDs and shirt numbers from the first
' 32 rows of Main_Form.TableFormationTmp_2013 through rost13 and numb13, and copies both slices
' back. A second routine does the same for the PlayerOrder column, writing into formation_OF2013
' and Formations_Data_OF2013. Both routines read the same shared temporary table by row position,
' so its row order decides slot order. The drag handlers start a move from ListViewForm and select
' whichever item is under the pointer during the drag.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Functions"

    ''' <summary>
    ''' Rebuilds team index's roster and number slices from the temporary table and writes them back
    ''' at the same offsets they were read from.
    ''' </summary>
    Private Sub SaveTeamdansTableFormationTMP_Data_DB(ByVal index As Integer)

        ' ReDim gives a fresh 128-byte array (bounds 0 to 127), which is then filled from the
        ' shared buffer rather than from any earlier contents.
        ReDim rosters_OF2013(index)(127)
        ' Team records sit 164 bytes apart after a 4-byte lead-in, and the roster occupies the
        ' first 128 bytes of each record. For example, index 2 starts at 4 + 328 = 332.
        Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, 4 + (164 * index), rosters_OF2013(index), 0, 128)
        ' The final copy reads rosters_OF2013(index), not rost13, so the Pl assignments below
        ' reach the buffer only through this array.
        rost13.RosterData = rosters_OF2013(index)
        ' The 32-byte numbers slice follows the roster directly, because 132 = 4 + 128. For index
        ' 2 it starts at 460, which leaves 4 bytes of each 164-byte stride untouched here.
        ReDim numbers_OF2013(index)(31)
        Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, 132 + (164 * index), numbers_OF2013(index), 0, 32)
        numb13.NumberData = numbers_OF2013(index)

        ' Row n-1 feeds slot n, so the table must hold at least 32 rows. Rows(31) raises an
        ' exception on a shorter table before anything is written back.
        numb13.NPl1 = Main_Form.TableFormationTmp_2013.Rows(0).Item("N°")
        numb13.NPl2 = Main_Form.TableFormationTmp_2013.Rows(1).Item("N°")
        numb13.NPl3 = Main_Form.TableFormationTmp_2013.Rows(2).Item("N°")
        numb13.NPl4 = Main_Form.TableFormationTmp_2013.Rows(3).Item("N°")
        numb13.NPl5 = Main_Form.TableFormationTmp_2013.Rows(4).Item("N°")
        numb13.NPl6 = Main_Form.TableFormationTmp_2013.Rows(5).Item("N°")
        numb13.NPl7 = Main_Form.TableFormationTmp_2013.Rows(6).Item("N°")
        numb13.NPl8 = Main_Form.TableFormationTmp_2013.Rows(7).Item("N°")
        numb13.NPl9 = Main_Form.TableFormationTmp_2013.Rows(8).Item("N°")
        numb13.NPl10 = Main_Form.TableFormationTmp_2013.Rows(9).Item("N°")
        numb13.NPl11 = Main_Form.TableFormationTmp_2013.Rows(10).Item("N°")
        numb13.NPl12 = Main_Form.TableFormationTmp_2013.Rows(11).Item("N°")
        numb13.NPl13 = Main_Form.TableFormationTmp_2013.Rows(12).Item("N°")
        numb13.NPl14 = Main_Form.TableFormationTmp_2013.Rows(13).Item("N°")
        numb13.NPl15 = Main_Form.TableFormationTmp_2013.Rows(14).Item("N°")
        numb13.NPl16 = Main_Form.TableFormationTmp_2013.Rows(15).Item("N°")
        numb13.NPl17 = Main_Form.TableFormationTmp_2013.Rows(16).Item("N°")
        numb13.NPl18 = Main_Form.TableFormationTmp_2013.Rows(17).Item("N°")
        numb13.NPl19 = Main_Form.TableFormationTmp_2013.Rows(18).Item("N°")
        numb13.NPl20 = Main_Form.TableFormationTmp_2013.Rows(19).Item("N°")
        numb13.NPl21 = Main_Form.TableFormationTmp_2013.Rows(20).Item("N°")
        numb13.NPl22 = Main_Form.TableFormationTmp_2013.Rows(21).Item("N°")
        numb13.NPl23 = Main_Form.TableFormationTmp_2013.Rows(22).Item("N°")
        numb13.NPl24 = Main_Form.TableFormationTmp_2013.Rows(23).Item("N°")
        numb13.NPl25 = Main_Form.TableFormationTmp_2013.Rows(24).Item("N°")
        numb13.NPl26 = Main_Form.TableFormationTmp_2013.Rows(25).Item("N°")
        numb13.NPl27 = Main_Form.TableFormationTmp_2013.Rows(26).Item("N°")
        numb13.NPl28 = Main_Form.TableFormationTmp_2013.Rows(27).Item("N°")
        numb13.NPl29 = Main_Form.TableFormationTmp_2013.Rows(28).Item("N°")
        numb13.NPl30 = Main_Form.TableFormationTmp_2013.Rows(29).Item("N°")
        numb13.NPl31 = Main_Form.TableFormationTmp_2013.Rows(30).Item("N°")
        numb13.NPl32 = Main_Form.TableFormationTmp_2013.Rows(31).Item("N°")

        ' The same rows are read in the same order as the numbers above, so each slot's ID and
        ' shirt number come from one table row and stay paired.
        rost13.Pl1 = Main_Form.TableFormationTmp_2013.Rows(0).Item("IDJoueur")
        rost13.Pl2 = Main_Form.TableFormationTmp_2013.Rows(1).Item("IDJoueur")
        rost13.Pl3 = Main_Form.TableFormationTmp_2013.Rows(2).Item("IDJoueur")
        rost13.Pl4 = Main_Form.TableFormationTmp_2013.Rows(3).Item("IDJoueur")
        rost13.Pl5 = Main_Form.TableFormationTmp_2013.Rows(4).Item("IDJoueur")
        rost13.Pl6 = Main_Form.TableFormationTmp_2013.Rows(5).Item("IDJoueur")
        rost13.Pl7 = Main_Form.TableFormationTmp_2013.Rows(6).Item("IDJoueur")
        rost13.Pl8 = Main_Form.TableFormationTmp_2013.Rows(7).Item("IDJoueur")
        rost13.Pl9 = Main_Form.TableFormationTmp_2013.Rows(8).Item("IDJoueur")
        rost13.Pl10 = Main_Form.TableFormationTmp_2013.Rows(9).Item("IDJoueur")
        rost13.Pl11 = Main_Form.TableFormationTmp_2013.Rows(10).Item("IDJoueur")
        rost13.Pl12 = Main_Form.TableFormationTmp_2013.Rows(11).Item("IDJoueur")
        rost13.Pl13 = Main_Form.TableFormationTmp_2013.Rows(12).Item("IDJoueur")
        rost13.Pl14 = Main_Form.TableFormationTmp_2013.Rows(13).Item("IDJoueur")
        rost13.Pl15 = Main_Form.TableFormationTmp_2013.Rows(14).Item("IDJoueur")
        rost13.Pl16 = Main_Form.TableFormationTmp_2013.Rows(15).Item("IDJoueur")
        rost13.Pl17 = Main_Form.TableFormationTmp_2013.Rows(16).Item("IDJoueur")
        rost13.Pl18 = Main_Form.TableFormationTmp_2013.Rows(17).Item("IDJoueur")
        rost13.Pl19 = Main_Form.TableFormationTmp_2013.Rows(18).Item("IDJoueur")
        rost13.Pl20 = Main_Form.TableFormationTmp_2013.Rows(19).Item("IDJoueur")
        rost13.Pl21 = Main_Form.TableFormationTmp_2013.Rows(20).Item("IDJoueur")
        rost13.Pl22 = Main_Form.TableFormationTmp_2013.Rows(21).Item("IDJoueur")
        rost13.Pl23 = Main_Form.TableFormationTmp_2013.Rows(22).Item("IDJoueur")
        rost13.Pl24 = Main_Form.TableFormationTmp_2013.Rows(23).Item("IDJoueur")
        rost13.Pl25 = Main_Form.TableFormationTmp_2013.Rows(24).Item("IDJoueur")
        rost13.Pl26 = Main_Form.TableFormationTmp_2013.Rows(25).Item("IDJoueur")
        rost13.Pl27 = Main_Form.TableFormationTmp_2013.Rows(26).Item("IDJoueur")
        rost13.Pl28 = Main_Form.TableFormationTmp_2013.Rows(27).Item("IDJoueur")
        rost13.Pl29 = Main_Form.TableFormationTmp_2013.Rows(28).Item("IDJoueur")
        rost13.Pl30 = Main_Form.TableFormationTmp_2013.Rows(29).Item("IDJoueur")
        rost13.Pl31 = Main_Form.TableFormationTmp_2013.Rows(30).Item("IDJoueur")
        rost13.Pl32 = Main_Form.TableFormationTmp_2013.Rows(31).Item("IDJoueur")

        ' Writing back at the offsets used for reading replaces only these 160 bytes of the team's
        ' stride, and every other team's record is left as it was.
        Buffer.BlockCopy(rosters_OF2013(index), 0, Rosters_Numbers_Data_OF2013, 4 + (164 * index), 128)
        Buffer.BlockCopy(numbers_OF2013(index), 0, Rosters_Numbers_Data_OF2013, 132 + (164 * index), 32)

    End Sub

    ''' <summary>
    ''' Writes the PlayerOrder column of the temporary table into the formation record of team
    ''' index, then copies that record into the shared formations buffer.
    ''' </summary>
    Private Sub SaveTeamdansTableFormationTMP_Data_OF(ByVal index As Integer)

        ' Unlike the roster routine, there is no ReDim here, so the existing
        ' formation_OF2013(index) array must already be allocated with at least
        ' Data_Formations_Lenght_2013 bytes.
        form13_OF.formationData = formation_OF2013(index)
        ' The row-to-slot mapping matches the roster routine, so Po n describes the same player as
        ' Pl n and NPl n.
        form13_OF.Po1 = Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerOrder")
        form13_OF.Po2 = Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerOrder")
        form13_OF.Po3 = Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerOrder")
        form13_OF.Po4 = Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerOrder")
        form13_OF.Po5 = Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerOrder")
        form13_OF.Po6 = Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerOrder")
        form13_OF.Po7 = Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerOrder")
        form13_OF.Po8 = Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerOrder")
        form13_OF.Po9 = Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerOrder")
        form13_OF.Po10 = Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerOrder")
        form13_OF.Po11 = Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerOrder")
        form13_OF.Po12 = Main_Form.TableFormationTmp_2013.Rows(11).Item("PlayerOrder")
        form13_OF.Po13 = Main_Form.TableFormationTmp_2013.Rows(12).Item("PlayerOrder")
        form13_OF.Po14 = Main_Form.TableFormationTmp_2013.Rows(13).Item("PlayerOrder")
        form13_OF.Po15 = Main_Form.TableFormationTmp_2013.Rows(14).Item("PlayerOrder")
        form13_OF.Po16 = Main_Form.TableFormationTmp_2013.Rows(15).Item("PlayerOrder")
        form13_OF.Po17 = Main_Form.TableFormationTmp_2013.Rows(16).Item("PlayerOrder")
        form13_OF.Po18 = Main_Form.TableFormationTmp_2013.Rows(17).Item("PlayerOrder")
        form13_OF.Po19 = Main_Form.TableFormationTmp_2013.Rows(18).Item("PlayerOrder")
        form13_OF.Po20 = Main_Form.TableFormationTmp_2013.Rows(19).Item("PlayerOrder")
        form13_OF.Po21 = Main_Form.TableFormationTmp_2013.Rows(20).Item("PlayerOrder")
        form13_OF.Po22 = Main_Form.TableFormationTmp_2013.Rows(21).Item("PlayerOrder")
        form13_OF.Po23 = Main_Form.TableFormationTmp_2013.Rows(22).Item("PlayerOrder")
        form13_OF.Po24 = Main_Form.TableFormationTmp_2013.Rows(23).Item("PlayerOrder")
        form13_OF.Po25 = Main_Form.TableFormationTmp_2013.Rows(24).Item("PlayerOrder")
        form13_OF.Po26 = Main_Form.TableFormationTmp_2013.Rows(25).Item("PlayerOrder")
        form13_OF.Po27 = Main_Form.TableFormationTmp_2013.Rows(26).Item("PlayerOrder")
        form13_OF.Po28 = Main_Form.TableFormationTmp_2013.Rows(27).Item("PlayerOrder")
        form13_OF.Po29 = Main_Form.TableFormationTmp_2013.Rows(28).Item("PlayerOrder")
        form13_OF.Po30 = Main_Form.TableFormationTmp_2013.Rows(29).Item("PlayerOrder")
        form13_OF.Po31 = Main_Form.TableFormationTmp_2013.Rows(30).Item("PlayerOrder")
        form13_OF.Po32 = Main_Form.TableFormationTmp_2013.Rows(31).Item("PlayerOrder")

        ' Formation records are packed with no lead-in, so team index starts at index times the
        ' record length. With a length of L, index 3 lands at 3L.
        Buffer.BlockCopy(formation_OF2013(index), 0, Formations_Data_OF2013, (Data_Formations_Lenght_2013 * index), Data_Formations_Lenght_2013)


    End Sub

    ''' <summary>
    ''' Starts a move drag with the dragged ListViewItem as the data. DoDragDrop does not return
    ''' until the drop completes or is cancelled.
    ''' </summary>
    Private Sub ListViewForm_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListViewForm.ItemDrag

        ' The list view is both source and target, so it must accept drops for the DragOver
        ' handler below to be raised while the item is over it.
        ListViewForm.AllowDrop = True
        ' Call DoDragDrop
        Me.DoDragDrop(e.Item, DragDropEffects.Move)

    End Sub

    ''' <summary>
    ''' Selects the list item under the pointer and allows a move only while the pointer is over an
    ''' item.
    ''' </summary>
    Private Sub ListViewForm_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListViewForm.DragOver
        ' This function is polled every x milliseconds to determine the current
        ' mouse pointer shape.

        ' Mainly want to be able to tell what it is we're dragging so we
        ' get the Item for the moment
        Dim ItemDragged As New ListViewItem

        ' The calling control (either the Source or the Target)
        Dim ControlDragged As ListView = sender

        ' DragEventArgs gives screen coordinates, and GetItemAt expects client coordinates, so the
        ' point is converted before the hit test.
        Dim MouseXPos As Integer = ControlDragged.PointToClient(New Point(e.X, e.Y)).X
        Dim MouseYPos As Integer = ControlDragged.PointToClient(New Point(e.X, e.Y)).Y

        ' Get the actual Item object under the mouse pointer
        ItemDragged = CType(sender, ListView).GetItemAt(MouseXPos, MouseYPos)
        ' -1 marks "not over an item". GetItemAt returns Nothing over empty space or between rows,
        ' and in that case e.Effect is not set here.
        Dim ItemDraggedIndex As Integer = -1
        If ItemDragged IsNot Nothing Then
            ItemDraggedIndex = ItemDragged.Index
        End If

        ' If we're over an Item, highlight it.
        If ItemDraggedIndex >= 0 Then
            ' Select the currently dragged Item from the Source
            ListViewForm.Items(ItemDraggedIndex).Selected = True

            ' Show we can move it here.
            e.Effect = System.Windows.Forms.DragDropEffects.Move
        End If

    End Sub

#End Region

End Class

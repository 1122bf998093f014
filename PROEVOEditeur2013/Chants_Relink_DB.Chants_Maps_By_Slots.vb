Imports PES2008Lib.ModuleBase

Partial Public Class Chants_Relink_DB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the chant map. It adds one ListView row per chant slot, then, for each row of
    ''' Table_Chants_2013, adds that team's Teamname1 to the second column of every slot the row
    ''' uses. The number of slot columns read per team comes from NumericUpDown_Nb_Slots and is read
    ''' again for each table row.
    ''' </summary>
    Private Sub Afficher_Chants_Maps_by_Slots()

        ' Clearing first means a repeated call does not pile new rows and names on top of the old
        ' ones.
        ListView_Chants_Map.Items.Clear()
        ' Item index Cpt stands for slot number Slots_First_Chants_2013 + Cpt, and all the lookups
        ' below rely on that position. Items must not be inserted or reordered before the names
        ' are filled in.
        For Cpt = 0 To NB_Chants_2013 - 1
            ' A new ListViewItem is made on every pass because one item object can sit in only one
            ' ListView position, and adding the same instance twice makes Add throw. The loop runs
            ' NB_Chants_2013 times. With a count of zero or less, no rows are created, so any slot
            ' lookup further down then fails on an out-of-range index.
            Dim item As New ListViewItem
            ' In Visual Basic, + binds tighter than &, so the two numbers are added before the
            ' text is joined. With Slots_First_Chants_2013 at 100 and Cpt at 3, the text is
            ' "unnamed_103.adx".
            item.Text = "unnamed_" & Slots_First_Chants_2013 + Cpt & ".adx"

            ' The empty sub-item creates column 1 for every row up front, because the code below
            ' reads SubItems(1).Text before writing it. The empty string marks a slot that no team
            ' has claimed yet.
            item.SubItems.Add("")
            ' Add appends at the end of the list, and that is what makes an item's position equal
            ' to Cpt. If the ListView's Sorting were set to anything but None, items would be
            ' placed in sorted order as they are added, and the position-to-slot match used below
            ' would no longer hold.
            ListView_Chants_Map.Items.Add(item)
        Next

        ' Declared once, outside the table loop, and overwritten at the start of each row. It
        ' therefore never carries an earlier row's team into the lookup for the current row.
        Dim ID_Team As Integer
        ' Reset to an empty string at the start of each row before it is used. The reset below
        ' explains why that matters.
        Dim Teamname1 As String = ""
        ' Assigned only inside the If below and read only on the next line. A value left over from
        ' an earlier row is therefore never used for a row whose team was not found.
        Dim idx_team As Integer
        ' An empty table leaves every slot listed with an empty team column.
        For i = 0 To Main_Form.Table_Chants_2013.Rows.Count - 1
            ' The cell is converted to Integer when it is assigned. A DBNull or non-numeric value
            ' in ID_Team makes that conversion throw, which ends the whole refresh with the list
            ' only partly filled.
            ID_Team = Main_Form.Table_Chants_2013.Rows(i).Item("ID_Team")
            ' The reset stops a row whose team is not found from reusing the previous row's name.
            ' Such a row still writes to its slots, but with an empty name. An unclaimed slot
            ' stays empty, and a slot already showing "A" becomes "A, ".
            Teamname1 = ""
            ' An empty result skips the Teamname1 lookup for this row.
            If Find_Index_Team(ID_Team) <> "" Then
                ' Find_Index_Team runs a second time with the same ID_Team: once for the test and
                ' once here for the value. Its result is compared with an empty string above and
                ' stored in an Integer here, so a non-empty result must be whole-number text or
                ' the conversion throws. A DBNull Teamname1 in the chosen team row would also
                ' throw when it is stored in the String on the next line.
                idx_team = Find_Index_Team(ID_Team)
                ' The index returned by Find_Index_Team is used directly as a row position in
                ' Table_Teams_2013, so it has to fall within that table's rows.
                Teamname1 = Main_Form.Table_Teams_2013.Rows(idx_team).Item("Teamname1")
            End If
            ' NumericUpDown.Value is a Decimal, so each Case matches only a whole number from 0 to
            ' 9. A value such as 2.5, or one above 9, matches no Case, and that table row adds no
            ' name at all. For a count N, only the columns Slot_0 to Slot_(N-1) are read for every
            ' team, so a slot referenced only in a higher column shows no team.
            Select Case NumericUpDown_Nb_Slots.Value
                ' Continue For jumps straight to the next table row. Nothing follows the Select
                ' inside the loop, so this works the same as an empty Case.
                Case 0
                    ' Zero means no slot columns are read, so every slot keeps an empty team
                    ' column. The team lookup above still runs for each row.
                    Continue For
                ' Only Slot_0 is read, so each team shows against at most one chant. The index
                ' expression, the cell value minus Slots_First_Chants_2013, is written out
                ' separately for the test, the write and the append. The three copies must stay
                ' identical, or the test would check one chant while the write changes another.
                Case 1
                    ' Every slot value must lie between Slots_First_Chants_2013 and
                    ' Slots_First_Chants_2013 + NB_Chants_2013 - 1, because the value minus
                    ' Slots_First_Chants_2013 is used as the ListView item index. A value outside
                    ' that range makes the Items indexer throw and stops the refresh part way
                    ' through. This rule holds for every Slot_n column read in the cases below.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ' The first team for a slot is written alone, so the list never starts
                        ' with a comma.
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ' Names are appended in table row order, joined by a comma and a space, so
                        ' a slot used by teams A and then B reads "A, B". A team whose row holds
                        ' the same slot in two columns is listed twice for that slot.
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                ' Each Case repeats all the blocks of the Case before it and adds one more column.
                ' Any change to the test-and-append rule has to be made in every copy. A larger
                ' count needs a new Case with blocks for every column up to it.
                Case 2
                    ' This Slot_0 block is the same as the one in Case 1. With a count of 2, each
                    ' team is placed first against its Slot_0 chant and then against its Slot_1
                    ' chant.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ' If a team's Teamname1 is empty, this writes an empty string, so the slot
                        ' still looks unclaimed. The next team to use that chant is then written
                        ' alone, and the team with no name leaves no trace in the list.
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ' The append reads the current text and writes it back with ", " and the
                        ' new name added, so the cell grows by the name's length plus two
                        ' characters each time. For example, "A" (1 character) becomes "A, B" (4),
                        ' and a third team "C" makes it "A, B, C" (7).
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' Blocks run in column order, so within one row the Slot_0 chant is filled
                    ' before the Slot_1 chant. Across rows, the order of names in a cell follows
                    ' the order of rows in Table_Chants_2013.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ' The separator is not escaped. A team name that itself contains ", "
                        ' cannot be told apart from two separate names in this joined text.
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                ' Case 3 adds a Slot_2 block. Looking up a DataRow item by column name needs that
                ' column to exist in Table_Chants_2013. If the table has no Slot_2 column,
                ' choosing 3 or more makes the first Slot_2 read throw an ArgumentException.
                Case 3
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' Each block checks the cell's text again instead of relying on the block
                    ' before it. Two columns that point to different chants each get the name on
                    ' their own terms, written alone or appended depending only on what that
                    ' chant's cell holds at that moment.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' A worked range check: with Slots_First_Chants_2013 at 100 and NB_Chants_2013
                    ' at 50, a Slot_2 value of 149 reaches item 49, the last row. A value of 150
                    ' gives index 50 and throws.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                ' Case 4 reads Slot_0 to Slot_3. It has four test-and-append blocks, one per
                ' column, and nothing else changes from Case 3.
                Case 4
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' This Slot_3 block is the new one in this Case. Every value read is treated
                    ' as a chant number and is not skipped. Any value below
                    ' Slots_First_Chants_2013, such as zero when that constant is above zero,
                    ' gives a negative index and throws.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                ' Case 5 adds Slot_4. The list is rebuilt from empty on each call, so lowering the
                ' count and refreshing removes names from chants that are referenced only in the
                ' higher columns.
                Case 5
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' When editing, counting the blocks is the quickest check: Case 5 must hold
                    ' exactly five, for Slot_0 to Slot_4. A missing or doubled block would make
                    ' that count read a different set of columns than its number says.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                ' Case 6 adds Slot_5, so in one pass each team can appear against up to six
                ' chants.
                Case 6
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' On the append path, the ListView lookup in this Slot_5 block is evaluated
                    ' three times: for the test, for reading the old text and for writing the new
                    ' text. Each time, the row cell and the index are computed again.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                ' Case 7 adds Slot_6, and its first six blocks match Case 6. The work for each
                ' table row grows with the count: one cell read, one index and one text update per
                ' column.
                Case 7
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' This Slot_6 block is new in Case 7. If a row lists the same chant in Slot_0
                    ' and Slot_6, only counts of 7 or more show that team twice on the chant.
                    ' Lower counts list it once.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                ' Case 8 adds Slot_7, and its first seven blocks match Case 7.
                Case 8
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' This Slot_7 block is the highest column read before Case 9 adds Slot_8.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_7") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_7") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_7") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_7") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                ' Nine is the highest count handled, covering Slot_0 to Slot_8.
                Case 9
                    ' Case 9 repeats Case 8 and adds a Slot_8 block at the end. It is the only
                    ' Case that reads Slot_8, so a chant named only in that column shows a team
                    ' only at a count of 9.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_0") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_1") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_2") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_3") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_4") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_5") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_6") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_7") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_7") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_7") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_7") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
                    ' As in every block above, a value outside the slot range throws here, and no
                    ' later table row is processed. The cells filled so far then reflect only the
                    ' rows before the failing one.
                    If ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_8") - Slots_First_Chants_2013).SubItems(1).Text = "" Then
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_8") - Slots_First_Chants_2013).SubItems(1).Text = Teamname1
                    Else
                        ' After this block the Select ends and the loop moves on to the next table
                        ' row. Nothing else runs for a row after its slot blocks.
                        ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_8") - Slots_First_Chants_2013).SubItems(1).Text = ListView_Chants_Map.Items(Main_Form.Table_Chants_2013.Rows(i).Item("Slot_8") - Slots_First_Chants_2013).SubItems(1).Text & ", " & Teamname1
                    End If
            End Select
        Next

    End Sub

End Class

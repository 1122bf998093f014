Imports System.IO.Path
Imports System.Math
Imports System.Convert
Imports System.Diagnostics.Process

Imports Microsoft.VisualBasic.CompilerServices
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Win32

Imports DevExpress.XtraEditors

Imports PES2013Lib.FileIO
Imports PES2013Lib.PES
Imports PES2013Lib.Globals

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each skill card box has its own copy of this handler, bound through its Handles clause, so
    ''' any change to the font or to the counting rule has to be repeated in every P and S handler.
    ''' </summary>
    Private Sub CheckEdit_P02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P02.CheckedChanged
        ' Checked is a Boolean, so these two cases cover every state and exactly one branch runs
        ' per event.
        Select Case CheckEdit_P02.Checked
            ' This branch runs once Checked has become True, whether a user clicked the box or
            ' code assigned the property, because the event follows the property change rather
            ' than the mouse.
            Case True
                ' A ticked card gets a larger 9 point face as well as bold, so its label needs
                ' more room than it does unticked at 8 point.
                CheckEdit_P02.Font = New Font("Tahoma", 9, FontStyle.Bold)
                ' Count_Cards is a running total that moves by one per event and is never
                ' recounted from the boxes. It equals the number of ticked cards only if it
                ' already matched them when the first event fired. For example, with 3 cards
                ' ticked, ticking this one gives 4 and unticking it again gives 3.
                Count_Cards = Count_Cards + 1
            ' The font is replaced outright rather than derived from the box's current font, so
            ' any other styling given to this box elsewhere is lost the next time it is unticked
            ' or ticked.
            Case False
                ' Whatever font the box had before, unticking always leaves it at 8 point regular
                ' Tahoma.
                CheckEdit_P02.Font = New Font("Tahoma", 8, FontStyle.Regular)
                ' This mirrors the increment above, so a tick followed by an untick leaves the
                ' count where it started.
                Count_Cards = Count_Cards - 1
        End Select
        ' This call comes after the count has changed, so the remaining figure is worked out from
        ' the new total rather than the one before this click.
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Like the others here, this handler names CheckEdit_P03 directly instead of casting sender,
    ''' so adding a second box to its Handles clause would still read and restyle P03, not the box
    ''' that raised the event.
    ''' </summary>
    Private Sub CheckEdit_P03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P03.CheckedChanged
        ' Checked is read after the change has taken effect, so True means the box is now ticked;
        ' the handler never sees the value the box held before the click.
        Select Case CheckEdit_P03.Checked
            Case True
                ' This Font constructor takes its size in points, so 9 and 8 are point sizes and
                ' the height in pixels on screen depends on the display's DPI setting.
                CheckEdit_P03.Font = New Font("Tahoma", 9, FontStyle.Bold)
                ' If P02 and then P03 are ticked starting from a count of 0, the total reads 1
                ' after P02's event and 2 after this one.
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P03.Font = New Font("Tahoma", 8, FontStyle.Regular)
                ' Ticking and then unticking P03 adds one and then takes one away, so repeated
                ' toggling of the same box leaves the total where it began, one step per event.
                Count_Cards = Count_Cards - 1
        End Select
        ' Remaining_Cards is passed nothing, so the only way it can learn of this click is through
        ' form state the handler has already changed, such as Count_Cards.
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' The sender and e arguments are never read; the box is identified only through its own field
    ''' name, which is why every box carries a separate handler.
    ''' </summary>
    Private Sub CheckEdit_P04_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P04.CheckedChanged
        Select Case CheckEdit_P04.Checked
            Case True
                CheckEdit_P04.Font = New Font("Tahoma", 9, FontStyle.Bold)
                ' Neither the font step nor the count step reads the other's result, so swapping
                ' these two lines would not change what Remaining_Cards finds afterwards.
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P04.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        ' The call sits after End Select, so it runs on unticks as well as ticks; moving it into
        ' one branch would leave the other kind of change unreported to it.
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Apart from the control name, this handler matches P04 line for line; copying one for a new
    ''' box means renaming the Handles target and all three uses of the control in the body.
    ''' </summary>
    Private Sub CheckEdit_P05_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P05.CheckedChanged
        Select Case CheckEdit_P05.Checked
            Case True
                CheckEdit_P05.Font = New Font("Tahoma", 9, FontStyle.Bold)
                ' From a count of 5, ticking P05 stores 6 here, and the call below then runs with
                ' 6 already in place.
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P05.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' If Remaining_Cards throws, this handler has already restyled the box and moved the count, so
    ''' the total stays changed even though the follow-up call did not finish.
    ''' </summary>
    Private Sub CheckEdit_P06_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P06.CheckedChanged
        Select Case CheckEdit_P06.Checked
            Case True
                CheckEdit_P06.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P06.Font = New Font("Tahoma", 8, FontStyle.Regular)
                ' With P06 the only ticked card and the count at 1, unticking it brings the count
                ' to 0 before Remaining_Cards is called.
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Setting Checked on P07 from code, for example while filling the form, runs this handler too,
    ''' so such code moves Count_Cards exactly as a click would.
    ''' </summary>
    Private Sub CheckEdit_P07_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P07.CheckedChanged
        Select Case CheckEdit_P07.Checked
            Case True
                CheckEdit_P07.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P07.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        ' The call comes last in every handler, so by the time it runs both the box's new font and
        ' the new count are already in place.
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' The count changes by plain addition with no range check in this handler; starting from 10, a
    ''' tick on P08 gives 11 whatever other boxes are ticked.
    ''' </summary>
    Private Sub CheckEdit_P08_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P08.CheckedChanged
        Select Case CheckEdit_P08.Checked
            Case True
                CheckEdit_P08.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P08.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Select Case compares Checked with the literal True and then False, which has the same effect
    ''' as an If and Else on the property.
    ''' </summary>
    Private Sub CheckEdit_P09_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P09.CheckedChanged
        Select Case CheckEdit_P09.Checked
            Case True
                ' The style here is the single flag Bold; the regular face in the other branch
                ' clears it, so the two branches differ in both size and weight.
                CheckEdit_P09.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P09.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Only P10's own CheckedChanged event is wired to this handler, so it runs for changes to P10
    ''' and never for clicks on neighbouring boxes.
    ''' </summary>
    Private Sub CheckEdit_P10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P10.CheckedChanged
        Select Case CheckEdit_P10.Checked
            Case True
                CheckEdit_P10.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P10.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Because the count is a running total, the order in which boxes such as P11 and P05 are
    ''' ticked does not matter; two ticks from 4 give 6 either way.
    ''' </summary>
    Private Sub CheckEdit_P11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P11.CheckedChanged
        Select Case CheckEdit_P11.Checked
            Case True
                CheckEdit_P11.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P11.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_P12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P12.CheckedChanged
        Select Case CheckEdit_P12.Checked
            Case True
                CheckEdit_P12.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P12.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' The regular face is 8 point and the bold face 9 point, so toggling P13 changes its label
    ''' size by one point in each direction.
    ''' </summary>
    Private Sub CheckEdit_P13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P13.CheckedChanged
        Select Case CheckEdit_P13.Checked
            Case True
                CheckEdit_P13.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P13.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Both branches build a fresh Font on every event, so the box's font after this handler
    ''' depends only on its new Checked value, not on any earlier font.
    ''' </summary>
    Private Sub CheckEdit_P14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P14.CheckedChanged
        Select Case CheckEdit_P14.Checked
            Case True
                CheckEdit_P14.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P14.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' If P15 changes twice in a row, tick then untick, Remaining_Cards is called twice, first with
    ''' the count one higher and then with it back where it started.
    ''' </summary>
    Private Sub CheckEdit_P15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P15.CheckedChanged
        Select Case CheckEdit_P15.Checked
            Case True
                CheckEdit_P15.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P15.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_P16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P16.CheckedChanged
        Select Case CheckEdit_P16.Checked
            Case True
                CheckEdit_P16.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P16.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' This handler restyles only its own box; any effect on other cards comes through Count_Cards
    ''' and the call to Remaining_Cards.
    ''' </summary>
    Private Sub CheckEdit_P17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P17.CheckedChanged
        Select Case CheckEdit_P17.Checked
            Case True
                CheckEdit_P17.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P17.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' There are 17 P handlers in this file, P02 to P18; ticking all of those boxes one by one from
    ''' 0 would bring the count to 17.
    ''' </summary>
    Private Sub CheckEdit_P18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_P18.CheckedChanged
        Select Case CheckEdit_P18.Checked
            Case True
                CheckEdit_P18.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_P18.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub

    ''' <summary>
    ''' The S boxes change the same Count_Cards as the P boxes, so ticks from both groups add up to
    ''' one shared total. For example, 2 P cards and 3 S cards ticked give a count of 5.
    ''' </summary>
    Private Sub CheckEdit_S01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S01.CheckedChanged
        ' Ticked S cards get the same 9 point bold Tahoma as ticked P cards, so once ticked the
        ' two groups cannot be told apart by font.
        Select Case CheckEdit_S01.Checked
            Case True
                CheckEdit_S01.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S01.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' The True branch runs only on the change to ticked, so clicking S02 while it is already
    ''' ticked unticks it and goes through the False branch instead.
    ''' </summary>
    Private Sub CheckEdit_S02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S02.CheckedChanged
        Select Case CheckEdit_S02.Checked
            Case True
                CheckEdit_S02.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S02.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' With P04 the only ticked card and the count at 1, ticking S03 gives 2, and unticking P04
    ''' afterwards gives 1 with only S03 still ticked.
    ''' </summary>
    Private Sub CheckEdit_S03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S03.CheckedChanged
        Select Case CheckEdit_S03.Checked
            Case True
                CheckEdit_S03.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S03.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Ticking S04 and then P05 from a count of 6 moves it to 7 and then 8, and Remaining_Cards
    ''' runs twice, seeing 7 and then 8 rather than a single jump.
    ''' </summary>
    Private Sub CheckEdit_S04_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S04.CheckedChanged
        Select Case CheckEdit_S04.Checked
            Case True
                CheckEdit_S04.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S04.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S05_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S05.CheckedChanged
        Select Case CheckEdit_S05.Checked
            Case True
                CheckEdit_S05.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S05.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' The untick branch mirrors the tick branch in both font and count, so the box and the total
    ''' return together to their state before the tick.
    ''' </summary>
    Private Sub CheckEdit_S06_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S06.CheckedChanged
        Select Case CheckEdit_S06.Checked
            Case True
                CheckEdit_S06.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S06.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S07_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S07.CheckedChanged
        Select Case CheckEdit_S07.Checked
            Case True
                CheckEdit_S07.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S07.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S08_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S08.CheckedChanged
        Select Case CheckEdit_S08.Checked
            Case True
                CheckEdit_S08.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S08.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Each untick subtracts exactly one, so unticking S09 and two other boxes from a count of 8
    ''' leaves 5.
    ''' </summary>
    Private Sub CheckEdit_S09_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S09.CheckedChanged
        Select Case CheckEdit_S09.Checked
            Case True
                CheckEdit_S09.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S09.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S10.CheckedChanged
        Select Case CheckEdit_S10.Checked
            Case True
                CheckEdit_S10.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S10.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' The font and count are set before Remaining_Cards runs, so anything that method reads about
    ''' S11 already reflects its new font and the new count.
    ''' </summary>
    Private Sub CheckEdit_S11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S11.CheckedChanged
        Select Case CheckEdit_S11.Checked
            Case True
                CheckEdit_S11.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S11.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S12.CheckedChanged
        Select Case CheckEdit_S12.Checked
            Case True
                CheckEdit_S12.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S12.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S13.CheckedChanged
        Select Case CheckEdit_S13.Checked
            Case True
                CheckEdit_S13.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S13.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' As with the P boxes, only a change of Checked reaches this code; hovering over or focusing
    ''' S14 does not run it.
    ''' </summary>
    Private Sub CheckEdit_S14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S14.CheckedChanged
        Select Case CheckEdit_S14.Checked
            Case True
                CheckEdit_S14.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S14.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S16.CheckedChanged
        Select Case CheckEdit_S16.Checked
            Case True
                CheckEdit_S16.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S16.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S17.CheckedChanged
        Select Case CheckEdit_S17.Checked
            Case True
                CheckEdit_S17.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S17.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S18.CheckedChanged
        Select Case CheckEdit_S18.Checked
            Case True
                CheckEdit_S18.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S18.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Each handler is bound by its Handles clause, not by its position in the file, so S15 sitting
    ''' after S18 has no effect on when it runs.
    ''' </summary>
    Private Sub CheckEdit_S15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S15.CheckedChanged
        ' S15's body is the same as S14's and S16's, so it adds and removes one from the shared
        ' count exactly like its neighbours.
        Select Case CheckEdit_S15.Checked
            Case True
                CheckEdit_S15.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S15.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub

    ''' <summary>
    ''' S22 and S23 appear before S19 to S21 here, and as with S15 the order of the handlers in the
    ''' file does not matter.
    ''' </summary>
    Private Sub CheckEdit_S22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S22.CheckedChanged
        Select Case CheckEdit_S22.Checked
            Case True
                CheckEdit_S22.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S22.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' The True branch here adds one even if S22 changed a moment before, because each box raises
    ''' its own event and each change is counted once.
    ''' </summary>
    Private Sub CheckEdit_S23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S23.CheckedChanged
        Select Case CheckEdit_S23.Checked
            Case True
                CheckEdit_S23.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S23.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Whether S19 is ticked before or after S22 and S23, the count depends only on how many ticks
    ''' and unticks have happened, not on which box came first.
    ''' </summary>
    Private Sub CheckEdit_S19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S19.CheckedChanged
        Select Case CheckEdit_S19.Checked
            Case True
                CheckEdit_S19.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S19.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' Unticking S20 uses the 8 point regular face, the same one used by every other unticked box
    ''' in this file.
    ''' </summary>
    Private Sub CheckEdit_S20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S20.CheckedChanged
        Select Case CheckEdit_S20.Checked
            Case True
                CheckEdit_S20.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S20.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    Private Sub CheckEdit_S21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S21.CheckedChanged
        Select Case CheckEdit_S21.Checked
            Case True
                CheckEdit_S21.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S21.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        Remaining_Cards()
    End Sub
    ''' <summary>
    ''' S24 has the highest number here but takes part in the same shared count, so ticking it from
    ''' 19 gives 20 just as any other box would.
    ''' </summary>
    Private Sub CheckEdit_S24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S24.CheckedChanged
        Select Case CheckEdit_S24.Checked
            Case True
                CheckEdit_S24.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards = Count_Cards + 1
            Case False
                CheckEdit_S24.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards = Count_Cards - 1
        End Select
        ' Across the 41 boxes handled in this file, 17 P and 24 S, ticking every one from 0 leaves
        ' Count_Cards at 41 after 41 calls to Remaining_Cards.
        Remaining_Cards()
    End Sub

End Class

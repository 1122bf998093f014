Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recolours the 26 rating boxes, TextBox134 down to TextBox109, on one shared scale, then
    ''' TextBox108 to TextBox106 and TextBox30 on exact-value scales. Every box is read with CInt,
    ''' so each must hold numeric text. An empty or non-numeric Text throws InvalidCastException and
    ''' ends the method there, so that box and every box after it keep the colour they had before
    ''' the call. The blocks run in a fixed order, so which boxes are left unchanged depends on
    ''' where the bad text sits.
    ''' </summary>
    Private Sub AffichageCouleurTextboxPlayer1()

        ' CInt turns fractional text into a whole number by rounding half to even before any test
        ' runs. "94.5" becomes 94 and shows orange, while "95.5" becomes 96 and shows red. Each
        ' test bounds the value on both sides, so the four bands (95 to 99, 90 to 94, 80 to 89, 75
        ' to 79) never overlap and the order of the branches does not change the result. For
        ' example, 92 fails the first test, passes the second and turns orange. And evaluates both
        ' sides even when the first is false, so the same text can be converted up to eight times
        ' per box.
        If CInt(TextBox134.Text) > 94 And CInt(TextBox134.Text) < 100 Then
            ' Only whole numbers 95 through 99 land here. 100 fails the upper test, since 100 <
            ' 100 is false, and it also fails every later test, so it drops to white rather than
            ' red.
            TextBox134.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox134.Text) < 95 And CInt(TextBox134.Text) > 89 Then
            ' Orange covers 90 through 94. The text "89.5" rounds to its even neighbour 90 and
            ' lands here, and "90.5" also rounds to 90, so both show orange.
            TextBox134.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox134.Text) < 90 And CInt(TextBox134.Text) > 79 Then
            ' Yellow covers 80 through 89. For 85, the first test fails on 85 > 94 and the second
            ' fails on 85 > 89, while the third passes on both sides.
            TextBox134.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox134.Text) < 80 And CInt(TextBox134.Text) > 74 Then
            ' GreenYellow covers 75 through 79. The lower test is > 74, so 75 is the smallest
            ' value that reaches this colour, and 74 falls through to white.
            TextBox134.BackColor = System.Drawing.Color.GreenYellow
        Else
            ' White catches everything the bands miss: values below 75, including 0 and negatives,
            ' and values of 100 or more. So once the text converts, the box gets one of the five
            ' colours and never keeps an old one.
            TextBox134.BackColor = System.Drawing.Color.White
        End If

        ' TextBox133 is only reached after TextBox134 has converted, because an exception in the
        ' block above leaves the method before this line. Its bands match TextBox134 exactly, so
        ' 97 passes the first test and turns red.
        If CInt(TextBox133.Text) > 94 And CInt(TextBox133.Text) < 100 Then
            TextBox133.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox133.Text) < 95 And CInt(TextBox133.Text) > 89 Then
            TextBox133.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox133.Text) < 90 And CInt(TextBox133.Text) > 79 Then
            TextBox133.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox133.Text) < 80 And CInt(TextBox133.Text) > 74 Then
            TextBox133.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox133.BackColor = System.Drawing.Color.White
        End If

        ' Same four bands. Tracing 75: the first test fails on 75 > 94, the second fails on 75 >
        ' 89 and the third fails on 75 > 79. The fourth passes on 75 < 80 and 75 > 74, so the box
        ' turns GreenYellow.
        If CInt(TextBox132.Text) > 94 And CInt(TextBox132.Text) < 100 Then
            TextBox132.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox132.Text) < 95 And CInt(TextBox132.Text) > 89 Then
            TextBox132.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox132.Text) < 90 And CInt(TextBox132.Text) > 79 Then
            TextBox132.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox132.Text) < 80 And CInt(TextBox132.Text) > 74 Then
            TextBox132.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox132.BackColor = System.Drawing.Color.White
        End If

        ' For 99, both sides of the first test hold, since 99 > 94 and 99 < 100, so it turns red.
        ' 99 is the highest value any box on this scale shows in red.
        If CInt(TextBox131.Text) > 94 And CInt(TextBox131.Text) < 100 Then
            TextBox131.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox131.Text) < 95 And CInt(TextBox131.Text) > 89 Then
            TextBox131.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox131.Text) < 90 And CInt(TextBox131.Text) > 79 Then
            TextBox131.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox131.Text) < 80 And CInt(TextBox131.Text) > 74 Then
            TextBox131.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox131.BackColor = System.Drawing.Color.White
        End If

        ' Text too large for an Integer, such as ten nines, makes CInt raise an overflow error
        ' instead of a cast error. The result is the same: this box and every later one keep their
        ' previous colours.
        If CInt(TextBox130.Text) > 94 And CInt(TextBox130.Text) < 100 Then
            TextBox130.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox130.Text) < 95 And CInt(TextBox130.Text) > 89 Then
            TextBox130.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox130.Text) < 90 And CInt(TextBox130.Text) > 79 Then
            TextBox130.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox130.Text) < 80 And CInt(TextBox130.Text) > 74 Then
            TextBox130.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox130.BackColor = System.Drawing.Color.White
        End If

        ' For 80, the third test passes on 80 < 90 and 80 > 79, so it turns yellow. 79 would fail
        ' that test and go on to GreenYellow.
        If CInt(TextBox129.Text) > 94 And CInt(TextBox129.Text) < 100 Then
            TextBox129.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox129.Text) < 95 And CInt(TextBox129.Text) > 89 Then
            TextBox129.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox129.Text) < 90 And CInt(TextBox129.Text) > 79 Then
            TextBox129.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox129.Text) < 80 And CInt(TextBox129.Text) > 74 Then
            TextBox129.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox129.BackColor = System.Drawing.Color.White
        End If

        ' The blocks write only BackColor and leave ForeColor alone, so the text colour of each
        ' box stays whatever it was set to elsewhere.
        If CInt(TextBox128.Text) > 94 And CInt(TextBox128.Text) < 100 Then
            TextBox128.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox128.Text) < 95 And CInt(TextBox128.Text) > 89 Then
            TextBox128.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox128.Text) < 90 And CInt(TextBox128.Text) > 79 Then
            TextBox128.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox128.Text) < 80 And CInt(TextBox128.Text) > 74 Then
            TextBox128.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox128.BackColor = System.Drawing.Color.White
        End If

        ' The text "-3" converts to -3, passes no band test and shows white. That is the same
        ' colour as an out-of-range high value such as 120.
        If CInt(TextBox127.Text) > 94 And CInt(TextBox127.Text) < 100 Then
            TextBox127.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox127.Text) < 95 And CInt(TextBox127.Text) > 89 Then
            TextBox127.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox127.Text) < 90 And CInt(TextBox127.Text) > 79 Then
            TextBox127.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox127.Text) < 80 And CInt(TextBox127.Text) > 74 Then
            TextBox127.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox127.BackColor = System.Drawing.Color.White
        End If

        ' For 90, the first test fails because 90 > 94 is false. The second passes on 90 < 95 and
        ' 90 > 89, so 90 is the lowest value that shows orange.
        If CInt(TextBox126.Text) > 94 And CInt(TextBox126.Text) < 100 Then
            TextBox126.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox126.Text) < 95 And CInt(TextBox126.Text) > 89 Then
            TextBox126.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox126.Text) < 90 And CInt(TextBox126.Text) > 79 Then
            TextBox126.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox126.Text) < 80 And CInt(TextBox126.Text) > 74 Then
            TextBox126.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox126.BackColor = System.Drawing.Color.White
        End If

        ' Each block reads only its own box, so this box's colour depends solely on its own text,
        ' never on the colour chosen for a neighbouring box.
        If CInt(TextBox125.Text) > 94 And CInt(TextBox125.Text) < 100 Then
            TextBox125.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox125.Text) < 95 And CInt(TextBox125.Text) > 89 Then
            TextBox125.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox125.Text) < 90 And CInt(TextBox125.Text) > 79 Then
            TextBox125.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox125.Text) < 80 And CInt(TextBox125.Text) > 74 Then
            TextBox125.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox125.BackColor = System.Drawing.Color.White
        End If

        ' CInt rounds "74.5" to the even neighbour 74, which fails every band and shows white. It
        ' rounds "75.5" to 76, which shows GreenYellow, so a half-point step near a band edge can
        ' change the colour.
        If CInt(TextBox124.Text) > 94 And CInt(TextBox124.Text) < 100 Then
            TextBox124.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox124.Text) < 95 And CInt(TextBox124.Text) > 89 Then
            TextBox124.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox124.Text) < 90 And CInt(TextBox124.Text) > 79 Then
            TextBox124.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox124.Text) < 80 And CInt(TextBox124.Text) > 74 Then
            TextBox124.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox124.BackColor = System.Drawing.Color.White
        End If

        ' 94 is the highest orange value. The first test fails on 94 > 94, and the second passes
        ' on 94 < 95 and 94 > 89.
        If CInt(TextBox123.Text) > 94 And CInt(TextBox123.Text) < 100 Then
            TextBox123.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox123.Text) < 95 And CInt(TextBox123.Text) > 89 Then
            TextBox123.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox123.Text) < 90 And CInt(TextBox123.Text) > 79 Then
            TextBox123.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox123.Text) < 80 And CInt(TextBox123.Text) > 74 Then
            TextBox123.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox123.BackColor = System.Drawing.Color.White
        End If

        ' For 89, the second test fails on 89 > 89. The third passes on 89 < 90 and 89 > 79, so
        ' the box turns yellow.
        If CInt(TextBox122.Text) > 94 And CInt(TextBox122.Text) < 100 Then
            TextBox122.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox122.Text) < 95 And CInt(TextBox122.Text) > 89 Then
            TextBox122.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox122.Text) < 90 And CInt(TextBox122.Text) > 79 Then
            TextBox122.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox122.Text) < 80 And CInt(TextBox122.Text) > 74 Then
            TextBox122.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox122.BackColor = System.Drawing.Color.White
        End If

        ' The text "0" fails the lower side of every band, because 0 is not above 94, 89, 79 or
        ' 74, so it ends in the white branch.
        If CInt(TextBox121.Text) > 94 And CInt(TextBox121.Text) < 100 Then
            TextBox121.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox121.Text) < 95 And CInt(TextBox121.Text) > 89 Then
            TextBox121.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox121.Text) < 90 And CInt(TextBox121.Text) > 79 Then
            TextBox121.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox121.Text) < 80 And CInt(TextBox121.Text) > 74 Then
            TextBox121.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox121.BackColor = System.Drawing.Color.White
        End If

        ' For 150, the upper side fails in every band (150 < 100, < 95, < 90 and < 80 are all
        ' false), so the box turns white.
        If CInt(TextBox120.Text) > 94 And CInt(TextBox120.Text) < 100 Then
            TextBox120.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox120.Text) < 95 And CInt(TextBox120.Text) > 89 Then
            TextBox120.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox120.Text) < 90 And CInt(TextBox120.Text) > 79 Then
            TextBox120.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox120.Text) < 80 And CInt(TextBox120.Text) > 74 Then
            TextBox120.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox120.BackColor = System.Drawing.Color.White
        End If

        ' Tracing 79: the third test fails on 79 > 79, and the fourth passes on 79 < 80 and 79 >
        ' 74, so the box turns GreenYellow.
        If CInt(TextBox119.Text) > 94 And CInt(TextBox119.Text) < 100 Then
            TextBox119.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox119.Text) < 95 And CInt(TextBox119.Text) > 89 Then
            TextBox119.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox119.Text) < 90 And CInt(TextBox119.Text) > 79 Then
            TextBox119.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox119.Text) < 80 And CInt(TextBox119.Text) > 74 Then
            TextBox119.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox119.BackColor = System.Drawing.Color.White
        End If

        ' Changing a threshold means editing the same number in all 26 blocks of this scale. A
        ' band changed in one block alone colours that box differently from the others for the
        ' same value.
        If CInt(TextBox118.Text) > 94 And CInt(TextBox118.Text) < 100 Then
            TextBox118.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox118.Text) < 95 And CInt(TextBox118.Text) > 89 Then
            TextBox118.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox118.Text) < 90 And CInt(TextBox118.Text) > 79 Then
            TextBox118.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox118.Text) < 80 And CInt(TextBox118.Text) > 74 Then
            TextBox118.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox118.BackColor = System.Drawing.Color.White
        End If

        ' For 84, the first test fails on 84 > 94 and the second on 84 > 89. The third passes on
        ' 84 < 90 and 84 > 79, giving yellow.
        If CInt(TextBox117.Text) > 94 And CInt(TextBox117.Text) < 100 Then
            TextBox117.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox117.Text) < 95 And CInt(TextBox117.Text) > 89 Then
            TextBox117.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox117.Text) < 90 And CInt(TextBox117.Text) > 79 Then
            TextBox117.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox117.Text) < 80 And CInt(TextBox117.Text) > 74 Then
            TextBox117.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox117.BackColor = System.Drawing.Color.White
        End If

        ' For 96, the first test is true, so none of the ElseIf tests run. CInt therefore runs
        ' only twice for a red box, once for each side of the first test.
        If CInt(TextBox116.Text) > 94 And CInt(TextBox116.Text) < 100 Then
            TextBox116.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox116.Text) < 95 And CInt(TextBox116.Text) > 89 Then
            TextBox116.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox116.Text) < 90 And CInt(TextBox116.Text) > 79 Then
            TextBox116.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox116.Text) < 80 And CInt(TextBox116.Text) > 74 Then
            TextBox116.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox116.BackColor = System.Drawing.Color.White
        End If

        ' For 95, the lowest red value, both 95 > 94 and 95 < 100 hold, so the first branch is
        ' taken.
        If CInt(TextBox115.Text) > 94 And CInt(TextBox115.Text) < 100 Then
            TextBox115.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox115.Text) < 95 And CInt(TextBox115.Text) > 89 Then
            TextBox115.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox115.Text) < 90 And CInt(TextBox115.Text) > 79 Then
            TextBox115.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox115.Text) < 80 And CInt(TextBox115.Text) > 74 Then
            TextBox115.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox115.BackColor = System.Drawing.Color.White
        End If

        If CInt(TextBox114.Text) > 94 And CInt(TextBox114.Text) < 100 Then
            TextBox114.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox114.Text) < 95 And CInt(TextBox114.Text) > 89 Then
            TextBox114.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox114.Text) < 90 And CInt(TextBox114.Text) > 79 Then
            TextBox114.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox114.Text) < 80 And CInt(TextBox114.Text) > 74 Then
            TextBox114.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox114.BackColor = System.Drawing.Color.White
        End If

        ' For 1, every band's lower bound fails, so the text reaches the white branch after all
        ' four tests.
        If CInt(TextBox113.Text) > 94 And CInt(TextBox113.Text) < 100 Then
            TextBox113.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox113.Text) < 95 And CInt(TextBox113.Text) > 89 Then
            TextBox113.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox113.Text) < 90 And CInt(TextBox113.Text) > 79 Then
            TextBox113.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox113.Text) < 80 And CInt(TextBox113.Text) > 74 Then
            TextBox113.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox113.BackColor = System.Drawing.Color.White
        End If

        ' CInt rounds "91.5" up to the even 92 and "92.5" down to 92. Both fall in the 90 to 94
        ' band and show orange.
        If CInt(TextBox112.Text) > 94 And CInt(TextBox112.Text) < 100 Then
            TextBox112.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox112.Text) < 95 And CInt(TextBox112.Text) > 89 Then
            TextBox112.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox112.Text) < 90 And CInt(TextBox112.Text) > 79 Then
            TextBox112.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox112.Text) < 80 And CInt(TextBox112.Text) > 74 Then
            TextBox112.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox112.BackColor = System.Drawing.Color.White
        End If

        ' For 76, the first three tests fail on their lower bounds (76 > 94, 76 > 89 and 76 > 79).
        ' The fourth passes, giving GreenYellow.
        If CInt(TextBox111.Text) > 94 And CInt(TextBox111.Text) < 100 Then
            TextBox111.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox111.Text) < 95 And CInt(TextBox111.Text) > 89 Then
            TextBox111.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox111.Text) < 90 And CInt(TextBox111.Text) > 79 Then
            TextBox111.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox111.Text) < 80 And CInt(TextBox111.Text) > 74 Then
            TextBox111.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox111.BackColor = System.Drawing.Color.White
        End If

        ' TextBox110 and TextBox109 end the range scale. Only after both have converted does the
        ' method go on to the exact-value boxes below.
        If CInt(TextBox110.Text) > 94 And CInt(TextBox110.Text) < 100 Then
            TextBox110.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox110.Text) < 95 And CInt(TextBox110.Text) > 89 Then
            TextBox110.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox110.Text) < 90 And CInt(TextBox110.Text) > 79 Then
            TextBox110.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox110.Text) < 80 And CInt(TextBox110.Text) > 74 Then
            TextBox110.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox110.BackColor = System.Drawing.Color.White
        End If

        ' This is the last box on the 95-to-99 rating scale. A new rating box needs its own copy
        ' of this block with the same four bands, because nothing else in the method recolours it.
        If CInt(TextBox109.Text) > 94 And CInt(TextBox109.Text) < 100 Then
            TextBox109.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox109.Text) < 95 And CInt(TextBox109.Text) > 89 Then
            TextBox109.BackColor = System.Drawing.Color.Orange
        ElseIf CInt(TextBox109.Text) < 90 And CInt(TextBox109.Text) > 79 Then
            TextBox109.BackColor = System.Drawing.Color.Yellow
        ElseIf CInt(TextBox109.Text) < 80 And CInt(TextBox109.Text) > 74 Then
            TextBox109.BackColor = System.Drawing.Color.GreenYellow
        Else
            TextBox109.BackColor = System.Drawing.Color.White
        End If

        ' This box and the next two use exact matches rather than ranges: 8 is red, 7 is orange,
        ' and any other whole number shows white. That includes values above 8, zero and
        ' negatives. Fractional text is rounded by CInt first, so "7.5" becomes 8 and shows red,
        ' while "6.5" becomes 6 and shows white.
        If CInt(TextBox108.Text) = 8 Then
            ' Red needs exactly 8. 9 or 10 fail this test and the next, so they show white: a
            ' value above the top mark does not stay red.
            TextBox108.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox108.Text) = 7 Then
            ' Orange needs exactly 7. 6 fails both tests and reaches the white branch, just like
            ' 9.
            TextBox108.BackColor = System.Drawing.Color.Orange
        Else
            ' "7.4" rounds to 7 and would have shown orange above, while "8.6" rounds to 9 and
            ' ends here in white.
            TextBox108.BackColor = System.Drawing.Color.White
        End If

        ' TextBox107 is reached only after TextBox108 has converted, and it uses the same rule of
        ' 8 for red and 7 for orange. For 7, the first test fails and the second matches, giving
        ' orange.
        If CInt(TextBox107.Text) = 8 Then
            TextBox107.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox107.Text) = 7 Then
            TextBox107.BackColor = System.Drawing.Color.Orange
        Else
            TextBox107.BackColor = System.Drawing.Color.White
        End If

        ' When the value is 8, CInt runs once, because the ElseIf is skipped after a true If. Any
        ' other value is converted a second time for the test against 7.
        If CInt(TextBox106.Text) = 8 Then
            TextBox106.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox106.Text) = 7 Then
            TextBox106.BackColor = System.Drawing.Color.Orange
        Else
            TextBox106.BackColor = System.Drawing.Color.White
        End If

        ' Same exact-match pattern as the three boxes above, but with a top value of 3 instead of
        ' 8. 3 is red, 2 is orange, and anything else, including 4 or more, shows white. This is
        ' the last block, so a conversion failure here leaves only this box unchanged.
        If CInt(TextBox30.Text) = 3 Then
            ' Red needs exactly 3. CInt rounds "2.5" to the even 2, which shows orange, and "3.5"
            ' to 4, which shows white.
            TextBox30.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox30.Text) = 2 Then
            ' Orange needs exactly 2. 1 fails both this test and the one above, so it shows white.
            TextBox30.BackColor = System.Drawing.Color.Orange
        Else
            ' 0, 1, 4 and above, and negatives all end here. After a run with no conversion error,
            ' each of the 30 boxes handled in this method carries a colour set by this call.
            TextBox30.BackColor = System.Drawing.Color.White
        End If

    End Sub


End Class

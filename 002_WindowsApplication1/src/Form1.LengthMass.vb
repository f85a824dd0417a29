' Converts a number typed into a text box from one unit to another, with one button handler for
' length and one for mass. Each handler reads the positions selected in an input list and an
' output list into i and j, checks the typed text with IsNumeric, then takes one multiplier from a
' nested Select Case table: the outer Case is the source position and the inner Case is the target
' position. The product passes through Outp into the result text box. Both handlers share the
' variables i, j, Inp and Outp, which are declared outside these methods. WinForms runs click
' handlers one at a time on the UI thread, so these shared variables are safe from overlap between
' the two handlers.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the length conversion when Button18 is clicked. The result is Inp times the factor in
    ''' row i, column j of a 9 by 9 table, so only positions 0 to 8 have factors. The diagonal cells
    ''' are 1.0, and opposite cells hold reciprocals. For example, entering 2 with i = 0 and j = 1
    ''' writes 2 × 1760 = 3520. Both lists must keep their items in the order the table assumes.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' The captions are set before the selection test, so they follow the lists even when the
        ' conversion is then skipped. With no selection, SelectedItem is Nothing and the label
        ' shows blank text.
        InputlLb.Text = InputlLis.SelectedItem
        OutputlLb.Text = OutputlLis.SelectedItem
        ' SelectedIndex is -1 when a list has no selection; the result box is then emptied and
        ' nothing is converted.
        i = InputlLis.SelectedIndex
        j = OutputlLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputlTxt.Text = ""
            Exit Sub
        End If
        ' Inp takes the raw text of the box. IsNumeric then judges it against the current culture,
        ' so an empty box or text such as "abc" brings up the message instead of a conversion.
        Inp = InputlTxt.Text
        If IsNumeric(Inp) = False Then
            MessageBox.Show("Input value is not a number")
        Else
            ' Only one multiplication runs per click. Adding a unit means adding a row here, and
            ' adding a matching Case to each existing row in the same position order.
            Select Case i
                Case 0
                    Select Case j
                        Case 0
                            ' In this identity cell the input is copied without a multiplication,
                            ' and the assignment itself converts it to Outp's type.
                            Outp = Inp
                        Case 1
                            Outp = Inp * 1760
                        Case 2
                            Outp = Inp * 5280
                        Case 3
                            Outp = Inp * 63360
                        Case 4
                            Outp = Inp * 1.609344
                        Case 5
                            Outp = Inp * 1609.344
                        Case 6
                            Outp = Inp * 160934.4
                        Case 7
                            ' The ^ operator binds tighter than *, so this is Inp × 1.609344 ×
                            ' 1000000; with Inp = 1 the result is 1609344. Row 0 builds its
                            ' factors for columns 5 to 8 by scaling its column 4 factor by the row
                            ' 4 factors for the same columns (10^3, 10^5, 10^6 and 10^9).
                            Outp = Inp * 1.609344 * 10 ^ 6
                        Case 8
                            Outp = Inp * 1.609344 * 10 ^ 9
                    End Select
                Case 1
                    Select Case j
                        Case 0
                            ' This factor is the reciprocal of row 0, column 1: 1 / 1760 ≈
                            ' 0.000568181818, cut to nine significant digits. A round trip through
                            ' the two cells can therefore differ slightly in its last digits.
                            Outp = Inp * 0.000568181818
                        Case 1
                            Outp = Inp * 1.0
                        Case 2
                            Outp = Inp * 3.0
                        Case 3
                            Outp = Inp * 36.0
                        Case 4
                            Outp = Inp * 0.0009144
                        Case 5
                            Outp = Inp * 0.9144
                        Case 6
                            Outp = Inp * 91.44
                        Case 7
                            Outp = Inp * 914.4
                        Case 8
                            Outp = Inp * 914400
                    End Select
                Case 2
                    Select Case j
                        Case 0
                            Outp = Inp * 0.000189393939
                        Case 1
                            ' 0.333333333 is 1/3 cut to nine digits. Entering 3 here gives
                            ' 0.999999999 as a Double, and narrowing that to Single rounds it to
                            ' 1.
                            Outp = Inp * 0.333333333
                        Case 2
                            Outp = Inp * 1.0
                        Case 3
                            Outp = Inp * 12.0
                        Case 4
                            Outp = Inp * 0.0003048
                        Case 5
                            Outp = Inp * 0.3048
                        Case 6
                            Outp = Inp * 30.48
                        Case 7
                            Outp = Inp * 304.8
                        Case 8
                            Outp = Inp * 304800
                    End Select
                Case 3
                    Select Case j
                        Case 0
                            ' The row for position 3 divides by the factors in column 3 of the
                            ' other rows. For example, 1 / 63360 ≈ 0.0000157828283 and 1 / 12 ≈
                            ' 0.0833333333.
                            Outp = Inp * 0.0000157828283
                        Case 1
                            Outp = Inp * 0.0277777778
                        Case 2
                            Outp = Inp * 0.0833333333
                        Case 3
                            Outp = Inp * 1.0
                        Case 4
                            Outp = Inp * 0.0000254
                        Case 5
                            Outp = Inp * 0.0254
                        Case 6
                            Outp = Inp * 2.54
                        Case 7
                            Outp = Inp * 25.4
                        Case 8
                            Outp = Inp * 25400
                    End Select
                Case 4
                    Select Case j
                        Case 0
                            ' 0.621371192 is the reciprocal of the row 0, column 4 factor: 1 /
                            ' 1.609344 ≈ 0.6213711922. Rows 6 to 8 reuse this value for their
                            ' column 0 factors.
                            Outp = Inp * 0.621371192
                        Case 1
                            Outp = Inp * 1093.613298338
                        Case 2
                            Outp = Inp * 3280.839895013
                        Case 3
                            Outp = Inp * 39370.078740157
                        Case 4
                            Outp = Inp * 1.0
                        Case 5
                            Outp = Inp * 10 ^ 3
                        Case 6
                            Outp = Inp * 10 ^ 5
                        Case 7
                            Outp = Inp * 10 ^ 6
                        Case 8
                            Outp = Inp * 10 ^ 9
                    End Select
                Case 5
                    Select Case j
                        Case 0
                            Outp = Inp * 0.000621371192
                        Case 1
                            Outp = Inp * 1.093613298
                        Case 2
                            Outp = Inp * 3.280839895
                        Case 3
                            Outp = Inp * 39.37007874
                        Case 4
                            Outp = Inp * 0.001
                        Case 5
                            Outp = Inp * 1.0
                        Case 6
                            Outp = Inp * 10 ^ 2
                        Case 7
                            Outp = Inp * 10 ^ 3
                        Case 8
                            Outp = Inp * 10 ^ 6
                    End Select
                Case 6
                    Select Case j
                        Case 0
                            ' The expression is evaluated as 6.21371192237 × 0.000001. This equals
                            ' the row 6, column 4 factor (0.00001) times the row 4, column 0
                            ' factor (0.621371192), rounded differently.
                            Outp = Inp * 6.21371192237 * 10 ^ -6
                        Case 1
                            Outp = Inp * 0.010936133
                        Case 2
                            Outp = Inp * 0.032808399
                        Case 3
                            Outp = Inp * 0.393700787
                        Case 4
                            Outp = Inp * 0.00001
                        Case 5
                            Outp = Inp * 0.01
                        Case 6
                            Outp = Inp * 1.0
                        Case 7
                            Outp = Inp * 10.0
                        Case 8
                            Outp = Inp * 10 ^ 4
                    End Select
                Case 7
                    Select Case j
                        Case 0
                            ' Same mantissa as row 6, but the exponent is one lower to match this
                            ' row's column 4 factor of 10^-6.
                            Outp = Inp * 6.21371192237 * 10 ^ -7
                        Case 1
                            Outp = Inp * 0.0010936133
                        Case 2
                            Outp = Inp * 0.0032808399
                        Case 3
                            Outp = Inp * 0.0393700787
                        Case 4
                            Outp = Inp * 10 ^ -6
                        Case 5
                            Outp = Inp * 0.001
                        Case 6
                            Outp = Inp * 0.1
                        Case 7
                            Outp = Inp * 1.0
                        Case 8
                            Outp = Inp * 10 ^ 3
                    End Select
                Case 8
                    Select Case j
                        Case 0
                            ' Here the exponent follows this row's column 4 factor of 10^-9:
                            ' 0.621371192 × 10^-9 ≈ 6.2137e-10.
                            Outp = Inp * 6.21371192237 * 10 ^ -10
                        Case 1
                            ' The factor is the row 4, column 1 value scaled by this row's column
                            ' 4 factor: 1093.613298338 × 10^-9 ≈ 1.09361329834 × 10^-6.
                            Outp = Inp * 1.09361329834 * 10 ^ -6
                        Case 2
                            Outp = Inp * 3.28083989501 * 10 ^ -6
                        Case 3
                            Outp = Inp * 0.0000393700787
                        Case 4
                            Outp = Inp * 10 ^ -9
                        Case 5
                            Outp = Inp * 10 ^ -6
                        Case 6
                            Outp = Inp * 0.0001
                        Case 7
                            Outp = Inp * 0.001
                        Case 8
                            Outp = Inp * 1.0
                    End Select
            End Select
            ' The Single is formatted with the current culture. The text box is written only on
            ' the numeric branch, so rejected input leaves the earlier output in place.
            OutputlTxt.Text = Outp
        End If
    End Sub

    ''' <summary>
    ''' Runs the mass conversion when Button19 is clicked, using the same steps as the length
    ''' handler but a 10 by 10 table, so positions 0 to 9 in both lists. Opposite cells mirror each
    ''' other as reciprocals: for example, row 2, column 9 is 5.0 and row 9, column 2 is 0.2.
    ''' Entering 10 with i = 0 and j = 1 writes 10 × 0.45359237 = 4.5359237, which narrowing to
    ''' Single keeps to about seven significant digits.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        InputmLb.Text = InputmLis.SelectedItem
        OutputmLb.Text = OutputmLis.SelectedItem
        ' As with length, a list with no selection gives -1 and empties the result box.
        i = InputmLis.SelectedIndex
        j = OutputmLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputmTxt.Text = ""
            Exit Sub
        End If
        ' The typed text is checked with IsNumeric as for length. An empty box is not numeric, so
        ' it brings up the message.
        Inp = InputmTxt.Text
        If IsNumeric(Inp) = False Then
            MessageBox.Show("Input value is not a number")
        Else
            Select Case i
                Case 0
                    Select Case j
                        Case 0
                            ' As in the length table, this identity cell copies the input instead
                            ' of multiplying it by 1.0.
                            Outp = Inp
                        Case 1
                            Outp = Inp * 0.45359237
                        Case 2
                            Outp = Inp * 453.59237
                        Case 3
                            Outp = Inp * 0.0005
                        Case 4
                            Outp = Inp * 0.000446428571
                        Case 5
                            Outp = Inp * 0.00045359237
                        Case 6
                            Outp = Inp * 16.0
                        Case 7
                            Outp = Inp * 14.583330225
                        Case 8
                            Outp = Inp * 0.0310809502
                        Case 9
                            Outp = Inp * 2267.96185
                    End Select
                Case 1
                    Select Case j
                        Case 0
                            ' 2.204622622 is 1 / 0.45359237 to ten significant digits, which is
                            ' the reciprocal of row 0, column 1.
                            Outp = Inp * 2.204622622
                        Case 1
                            Outp = Inp * 1.0
                        Case 2
                            Outp = Inp * 1000.0
                        Case 3
                            Outp = Inp * 0.00110231131
                        Case 4
                            Outp = Inp * 0.000984206528
                        Case 5
                            Outp = Inp * 0.001
                        Case 6
                            Outp = Inp * 35.27396195
                        Case 7
                            Outp = Inp * 32.150739717
                        Case 8
                            Outp = Inp * 0.0685217659
                        Case 9
                            Outp = Inp * 5000.0
                    End Select
                Case 2
                    Select Case j
                        Case 0
                            Outp = Inp * 0.00220462262
                        Case 1
                            ' (10 ^ -3) is a Double power equal to 0.001. The parentheses do not
                            ' change the result, because ^ is evaluated before * anyway.
                            Outp = Inp * (10 ^ -3)
                        Case 2
                            Outp = Inp * 1.0
                        Case 3
                            Outp = Inp * 0.00000110231131092
                        Case 4
                            Outp = Inp * 0.000000984206527611
                        Case 5
                            Outp = Inp * (10 ^ -6)
                        Case 6
                            Outp = Inp * 0.0352739619
                        Case 7
                            Outp = Inp * 0.0321507397
                        Case 8
                            Outp = Inp * 0.0000685217659
                        Case 9
                            Outp = Inp * 5.0
                    End Select
                Case 3
                    Select Case j
                        Case 0
                            ' Row 3 scales row 0 by this column 0 factor. For example, 2000 ×
                            ' 0.45359237 = 907.18474 (column 1 here) and 2000 × 453.59237 =
                            ' 907184.74 (column 2).
                            Outp = Inp * 2000.0
                        Case 1
                            Outp = Inp * 907.18474
                        Case 2
                            Outp = Inp * 907184.74
                        Case 3
                            Outp = Inp * 1.0
                        Case 4
                            Outp = Inp * 0.892857143
                        Case 5
                            Outp = Inp * 0.90718474
                        Case 6
                            Outp = Inp * 32000.0
                        Case 7
                            Outp = Inp * 29166.660450856
                        Case 8
                            Outp = Inp * 62.161900343
                        Case 9
                            Outp = Inp * 4535923.7
                    End Select
                Case 4
                    Select Case j
                        Case 0
                            ' Row 4 scales row 0 by 2240 in the same way: 2240 × 0.45359237 =
                            ' 1016.0469088. Its column 3 factor, 1.12, is 2240 / 2000.
                            Outp = Inp * 2240.0
                        Case 1
                            Outp = Inp * 1016.0469088
                        Case 2
                            Outp = Inp * 1016046.9088
                        Case 3
                            Outp = Inp * 1.12
                        Case 4
                            Outp = Inp * 1.0
                        Case 5
                            Outp = Inp * 1.016046909
                        Case 6
                            Outp = Inp * 35840.0
                        Case 7
                            Outp = Inp * 32666.659704959
                        Case 8
                            Outp = Inp * 69.621328384
                        Case 9
                            Outp = Inp * 5080234.544
                    End Select
                Case 5
                    Select Case j
                        Case 0
                            Outp = Inp * 2204.622621849
                        Case 1
                            Outp = Inp * 1000.0
                        Case 2
                            Outp = Inp * 10 ^ 6
                        Case 3
                            Outp = Inp * 1.102311311
                        Case 4
                            Outp = Inp * 0.984206528
                        Case 5
                            ' 10 ^ 0 is 1, so this diagonal cell leaves the value unchanged, like
                            ' the 1.0 cells.
                            Outp = Inp * 10 ^ 0
                        Case 6
                            Outp = Inp * 35273.96194958
                        Case 7
                            Outp = Inp * 32150.73971687
                        Case 8
                            Outp = Inp * 68.521765857
                        Case 9
                            ' The expression is evaluated as Inp × 5 × 10^6; with Inp = 2 the
                            ' result is 10000000. The factor equals this row's column 1 factor
                            ' (1000) times row 1, column 9 (5000).
                            Outp = Inp * 5 * 10 ^ 6
                    End Select
                Case 6
                    Select Case j
                        Case 0
                            ' 0.0625 is 1/16, the reciprocal of row 0, column 6 (16.0).
                            Outp = Inp * 0.0625
                        Case 1
                            Outp = Inp * 0.0283495231
                        Case 2
                            Outp = Inp * 28.349523125
                        Case 3
                            Outp = Inp * 0.00003125
                        Case 4
                            Outp = Inp * 0.0000279017857
                        Case 5
                            Outp = Inp * 0.0000283495231
                        Case 6
                            Outp = Inp * 1.0
                        Case 7
                            Outp = Inp * 0.911458139
                        Case 8
                            Outp = Inp * 0.00194255939
                        Case 9
                            Outp = Inp * 141.747615625
                    End Select
                Case 7
                    Select Case j
                        Case 0
                            ' This factor is close to the reciprocal of row 0, column 7: 1 /
                            ' 14.583330225 ≈ 0.06857144.
                            Outp = Inp * 0.0685714432
                        Case 1
                            Outp = Inp * 0.0311034834
                        Case 2
                            Outp = Inp * 31.103483429
                        Case 3
                            Outp = Inp * 0.0000342857216
                        Case 4
                            Outp = Inp * 0.0000306122514
                        Case 5
                            Outp = Inp * 0.0000311034834
                        Case 6
                            Outp = Inp * 1.097143091
                        Case 7
                            Outp = Inp * 1.0
                        Case 8
                            Outp = Inp * 0.00213126561
                        Case 9
                            Outp = Inp * 155.517417143
                    End Select
                Case 8
                    Select Case j
                        Case 0
                            ' This factor is close to the reciprocal of row 0, column 8:
                            ' 32.174048556 × 0.0310809502 ≈ 1.0000.
                            Outp = Inp * 32.174048556
                        Case 1
                            Outp = Inp * 14.593902937
                        Case 2
                            Outp = Inp * 14593.902937206
                        Case 3
                            Outp = Inp * 0.0160870243
                        Case 4
                            Outp = Inp * 0.0143634145
                        Case 5
                            Outp = Inp * 0.0145939029
                        Case 6
                            Outp = Inp * 514.784776903
                        Case 7
                            Outp = Inp * 469.204774787
                        Case 8
                            Outp = Inp * 1.0
                        Case 9
                            Outp = Inp * 72969.514686032
                    End Select
                Case 9
                    Select Case j
                        Case 0
                            ' 0.000440924524 is 1 / 2267.96185, the reciprocal of row 0, column 9.
                            Outp = Inp * 0.000440924524
                        Case 1
                            Outp = Inp * 0.0002
                        Case 2
                            Outp = Inp * 0.2
                        Case 3
                            Outp = Inp * 0.000000220462262185
                        Case 4
                            Outp = Inp * 0.000000196841305522
                        Case 5
                            ' The factor is computed as 2 × 0.0000001 = 0.0000002. This matches
                            ' this row's column 1 factor (0.0002) times row 1, column 5 (0.001).
                            Outp = Inp * (2 * 10 ^ -7)
                        Case 6
                            Outp = Inp * 0.00705479239
                        Case 7
                            Outp = Inp * 0.00643014794
                        Case 8
                            Outp = Inp * 0.0000137043532
                        Case 9
                            Outp = Inp * 1.0
                    End Select
            End Select
            ' Like the length result, this is the Double product narrowed to Single and then
            ' formatted as text.
            OutputmTxt.Text = Outp
        End If
    End Sub

End Class

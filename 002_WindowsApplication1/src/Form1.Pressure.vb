Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the value typed in InputprTxt from the unit picked in InputprLis to the one picked
    ''' in OutputprLis. It shows both unit names in the labels and writes the result to OutputprTxt.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' The labels are set before the numeric check. They show the newly picked units even when
        ' the warning appears and the result box is left as it was.
        InputprLb.Text = InputprLis.SelectedItem
        ' SelectedItem returns Nothing when its list has no selection, so each label is updated
        ' even on the path that stops at the -1 check below.
        OutputprLb.Text = OutputprLis.SelectedItem
        ' If a list has no selection, SelectedIndex is -1; the output box is then emptied and
        ' nothing is converted.
        i = InputprLis.SelectedIndex
        ' For example, picking the second item in the input list and the first in the output list
        ' gives i = 1 and j = 0. The table below then computes Inp * 144.
        j = OutputprLis.SelectedIndex
        ' Both lists are tested together, so one list without a selection is enough to stop, even
        ' if the other list and the text box are filled in.
        If i = -1 Or j = -1 Then
            ' Emptying the box means no earlier result is left beside labels that may now name
            ' different units.
            OutputprTxt.Text = ""
            ' Exit Sub returns before Inp is read and before the table runs, so on this path the
            ' text box is never checked and no warning appears, even for non-numeric text.
            Exit Sub
        End If
        ' Inp is read once here. Every branch of the table multiplies this one value, and the text
        ' box is not read again during the click.
        Inp = InputprTxt.Text
        ' IsNumeric returns False for an empty box, so an empty entry gets the warning and never
        ' reaches the arithmetic. It follows the current culture's number format, so the same text
        ' can pass on one machine and fail on another.
        If IsNumeric(Inp) = False Then
            ' MessageBox.Show is modal, so the handler waits here until the user dismisses it. The
            ' Else branch is then skipped and the Sub ends without assigning Outp.
            MessageBox.Show("Input value is not a number")
        Else
            ' The nested Select Case is a 20 by 20 factor table. The outer case is the input list
            ' index and the inner case is the output list index, and every entry sets Outp to Inp
            ' times one factor. Every diagonal entry (i = j) is 1, so both lists must hold the
            ' same units in the same order. Reordering or inserting an item in either list shifts
            ' which factor applies.
            Select Case i
                ' Row 0 entries are the reciprocals of column 0 in the other rows: row 1 column 0
                ' is 144, and here column 1 is 1/144. Changing a factor means changing its mirror
                ' entry too, or a round trip between the two units drifts from the start value.
                Case 0
                    ' Each inner Select Case lists indices 0 to 19 only, and so does the outer
                    ' one. An index above 19 in either list matches no Case, so the table leaves
                    ' Outp unassigned and the value written at the end is whatever Outp already
                    ' held.
                    Select Case j
                        Case 0
                            Outp = Inp
                        Case 1
                            ' With Inp = 288 this gives 288 * 1 / 144 = 2, the inverse of row 1
                            ' column 0.
                            Outp = Inp * 1 / 144
                        Case 2
                            ' In Visual Basic, / is floating-point division, so a factor written
                            ' as 1 / x keeps its fraction instead of being cut to a whole number.
                            ' With Inp = 20885.43423315 this entry gives 1.
                            Outp = Inp * 1 / 20885.43423315
                        Case 3
                            ' Here and in column 6, row 0 multiplies instead of dividing.
                            ' 0.047880259 times row 3 column 0's 20.885434233 is about 1. Column
                            ' 6's 0.0047880259 is one tenth of it, which matches row 3 column 6
                            ' being 0.1, so row 0 column 6 equals row 0 column 3 times row 3
                            ' column 6.
                            Outp = Inp * 0.047880259
                        Case 4
                            ' Columns 4 and 5 hold the same factor in every row, as do columns 2
                            ' and 7 and columns 12 and 19. An edit to one column of a pair must be
                            ' repeated in the other, or the two outputs will disagree.
                            Outp = Inp * 1 / 0.0208854342
                        Case 5
                            Outp = Inp * 1 / 0.0208854342
                        Case 6
                            Outp = Inp * 0.0047880259
                        Case 7
                            Outp = Inp * 1 / 20885.43423315
                        Case 8
                            Outp = Inp * 1 / 848.714289885
                        ' In every column except 0, 3, 6 and 17, row 0 divides by the same number
                        ' that the target row multiplies by in its column 0. Row 9 column 0 is
                        ' 70.726190824, so Inp = 70.726190824 gives 1 here.
                        Case 9
                            Outp = Inp * 1 / 70.726190824
                        Case 10
                            Outp = Inp * 1 / 2784.495557466
                        Case 11
                            Outp = Inp * 1 / 27.844955575
                        Case 12
                            Outp = Inp * 1 / 2.784495557
                        Case 13
                            Outp = Inp * 1 / 0.204816144
                        Case 14
                            Outp = Inp * 1 / 2048.161436225
                        Case 15
                            ' Dividing by 0.00208854342 multiplies by about 478.8, the largest
                            ' factor in row 0. That is ten times the column 4 result of about
                            ' 47.88, consistent with row 4 column 15 being 10.
                            Outp = Inp * 1 / 0.00208854342
                        Case 16
                            Outp = Inp * 1 / 2116.216623674
                        Case 17
                            Outp = Inp * 1 / 2088.543423315
                        Case 18
                            Outp = Inp * 1 / 2.088543423
                        Case 19
                            Outp = Inp * 1 / 2.784495557
                    End Select
                ' Row 1 uses exact reciprocals of row 0 and row 2 for columns 0 and 2, such as 144
                ' and 1 / 145.03773773. Other columns carry separately rounded decimals.
                Case 1
                    Select Case j
                        Case 0
                            Outp = Inp * 144 / 1
                        Case 1
                            Outp = Inp * 1 / 1
                        Case 2
                            Outp = Inp * 1 / 145.03773773
                        Case 3
                            ' 6.894757293 times row 3 column 1's 0.145037738 is about
                            ' 1.0000000015. Columns 4 and 5 are 1000 times this factor, matching
                            ' row 3 column 4.
                            Outp = Inp * 6.894757293
                        Case 4
                            Outp = Inp * 6894.757293168
                        Case 5
                            Outp = Inp * 6894.757293168
                        Case 6
                            ' Here and in columns 2, 7 to 14, 16, 17 and 19, row 1 divides by the
                            ' factor that the target row multiplies by in its column 1. Row 6
                            ' column 1 is 1.450377377, so Inp = 1.450377377 gives 1.
                            Outp = Inp * 1 / 1.450377377
                        Case 7
                            Outp = Inp * 1 / 145.03773773
                        Case 8
                            Outp = Inp * 1 / 5.893849235
                        Case 9
                            Outp = Inp * 1 / 0.491154103
                        Case 10
                            Outp = Inp * 1 / 19.336774705
                        Case 11
                            Outp = Inp * 1 / 0.193367747
                        Case 12
                            Outp = Inp * 1 / 0.0193367747
                        Case 13
                            Outp = Inp * 1 / 0.00142233433
                        Case 14
                            Outp = Inp * 1 / 14.223343307
                        Case 15
                            ' 68947.572931684 is ten times the column 4 factor 6894.757293168, the
                            ' same step of 10 that rows 4 and 5 apply in column 15.
                            Outp = Inp * 68947.572931684
                        Case 16
                            Outp = Inp * 1 / 14.695948776
                        Case 17
                            ' Dividing by 14.503773773 gives ten times the column 2 result,
                            ' because this divisor is one tenth of 145.03773773 and row 2 column
                            ' 17 multiplies by 10.
                            Outp = Inp * 1 / 14.503773773
                        Case 18
                            ' Row 18 column 1 writes this number as 1.450377377 / 100, which is
                            ' 0.01450377377. The two directions therefore agree only to about nine
                            ' significant digits.
                            Outp = Inp * 1 / 0.0145037738
                        Case 19
                            Outp = Inp * 1 / 0.0193367747
                    End Select
                ' Rows 2 and 7 are identical entry for entry, as are rows 4 and 5 and rows 12 and
                ' 19. Keep each pair in step when changing a factor.
                Case 2
                    Select Case j
                        Case 0
                            ' Row 2 multiplies by the numbers that rows 0 and 1 divide by in
                            ' column 2. Inp = 1 gives 20885.43423315 here, and row 0 column 2
                            ' divides that back to 1.
                            Outp = Inp * 20885.43423315
                        Case 1
                            Outp = Inp * 145.03773773
                        Case 2
                            Outp = Inp * 1 / 1
                        Case 3
                            ' This is (Inp * 1000) / 1, so the trailing / 1 changes nothing. Inp =
                            ' 0.5 gives 500.
                            Outp = Inp * 1000 / 1
                        Case 4
                            ' ^ binds tighter than * and /, which then run left to right, so this
                            ' is ((Inp * 1) / 1) * 1000000. With Inp = 3 the result is 3000000.
                            Outp = Inp * 1 / 1 * 10 ^ 6
                        Case 5
                            Outp = Inp * 1 / 1 * 10 ^ 6
                        ' In row 2, columns 3, 4, 6, 15, 17 and 18 are powers of ten: 1000, 10 ^
                        ' 6, 100, 10 ^ 7, 10 and 10000. Rows 8, 13, 14 and 16 keep the same ratios
                        ' between these columns. For example, row 16 has 0.101325 in column 2 and
                        ' 101.325 in column 3.
                        Case 6
                            Outp = Inp * 100 / 1
                        Case 7
                            Outp = Inp * 1 / 1
                        Case 8
                            ' 24.608321648 times row 8 column 2's 0.04063666 is about 1.00000001,
                            ' so this pair is reciprocal to the precision written.
                            Outp = Inp * 24.608321648
                        Case 9
                            Outp = Inp * 295.299859782
                        Case 10
                            Outp = Inp * 7.500616827
                        Case 11
                            Outp = Inp * 750.061682704
                        Case 12
                            Outp = Inp * 7500.616827042
                        Case 13
                            Outp = Inp * 101971.621297793
                        Case 14
                            Outp = Inp * 10.19716213
                        Case 15
                            ' 10 ^ 7 is evaluated first, and the rest runs left to right. Inp =
                            ' 0.2 gives 2000000.
                            Outp = Inp * 1 / 1 * 10 ^ 7
                        Case 16
                            Outp = Inp * 9.869232667
                        Case 17
                            ' Dividing by 0.1 multiplies by 10, and dividing by 0.0001 below
                            ' multiplies by 10000. The mirror entries, row 17 column 2 and row 18
                            ' column 2, are 1 / 10 and 1 / 1 / 10 ^ 4.
                            Outp = Inp * 1 / 0.1
                        Case 18
                            Outp = Inp * 1 / 0.0001
                        Case 19
                            Outp = Inp * 7500.616827042
                    End Select
                Case 3
                    Select Case j
                        Case 0
                            ' Most row 3 entries are row 2's divided by 1000, because row 2 column
                            ' 3 is 1000. Row 2 column 0 is 20885.43423315, and here it is
                            ' 20.885434233.
                            Outp = Inp * 20.885434233
                        Case 1
                            Outp = Inp * 0.145037738
                        Case 2
                            Outp = Inp * 0.001
                        Case 3
                            Outp = Inp * 1 / 1
                        Case 4
                            Outp = Inp * 1000
                        Case 5
                            Outp = Inp * 1000
                        Case 6
                            Outp = Inp * 0.1
                        Case 7
                            Outp = Inp * 0.001
                        Case 8
                            Outp = Inp * 0.0246083216
                        Case 9
                            Outp = Inp * 0.29529986
                        Case 10
                            Outp = Inp * 0.00750061683
                        Case 11
                            Outp = Inp * 0.750061683
                        Case 12
                            Outp = Inp * 7.500616827
                        Case 13
                            Outp = Inp * 101.971621298
                        Case 14
                            Outp = Inp * 0.0101971621
                        Case 15
                            ' Inp = 3 gives 30000. Row 15 column 3 divides by 10000 to reverse
                            ' this.
                            Outp = Inp * 10000
                        Case 16
                            Outp = Inp * 0.00986923267
                        Case 17
                            Outp = Inp * 0.01
                        Case 18
                            Outp = Inp * 10
                        Case 19
                            Outp = Inp * 7.500616827
                    End Select
                Case 4
                    Select Case j
                        Case 0
                            ' Row 4 is row 3 divided by 1000, because row 3 column 4 is 1000.
                            ' Column 0 here is 0.0208854342 against 20.885434233 in row 3.
                            Outp = Inp * 0.0208854342
                        Case 1
                            Outp = Inp * 0.000145037738
                        Case 2
                            ' The minus sign belongs to the exponent, so 10 ^ -6 is 0.000001. Inp
                            ' = 4 gives 0.000004.
                            Outp = Inp * 10 ^ -6
                        Case 3
                            Outp = Inp * 1 / 1000
                        Case 4
                            Outp = Inp * 1 / 1
                        Case 5
                            Outp = Inp * 1 / 1
                        Case 6
                            ' This divides by 10 ^ 4 rather than multiplying, because ^ is applied
                            ' first. Inp = 5 gives 5 / 10000 = 0.0005.
                            Outp = Inp * 1 / 10 ^ 4
                        Case 7
                            Outp = Inp * 1 / 10 ^ 6
                        Case 8
                            ' 2.46083216 * 10 ^ -5 is 0.0000246083216, the digits of row 3 column
                            ' 8 (0.0246083216) scaled down by 1000.
                            Outp = Inp * 2.46083216 * 10 ^ -5
                        Case 9
                            Outp = Inp * 0.00029529986
                        Case 10
                            ' 7.50061682704 * 10 ^ -6 is 0.00000750061682704, which is row 3
                            ' column 10 (0.00750061683) divided by 1000 and carried to more
                            ' digits.
                            Outp = Inp * 7.50061682704 * 10 ^ -6
                        Case 11
                            Outp = Inp * 0.000750061683
                        Case 12
                            Outp = Inp * 0.00750061683
                        Case 13
                            Outp = Inp * 0.101971621
                        Case 14
                            Outp = Inp * 1.01971621 * 10 ^ -5
                        Case 15
                            ' This evaluates to Inp * 10. The mirror entry, row 15 column 4, is
                            ' Inp * 0.1.
                            Outp = Inp * 1 / 1 * 10 ^ 1
                        Case 16
                            Outp = Inp * 9.86923266716 * 10 ^ -6
                        Case 17
                            ' 10 ^ 5 is computed before the division. Inp = 200000 gives 2, the
                            ' reverse of row 17 column 4 (times 10 ^ 5).
                            Outp = Inp * 1 / 10 ^ 5
                        Case 18
                            ' Inp = 300 gives 3. Row 18 column 4 multiplies by 100 to go back.
                            Outp = Inp * 1 / 100
                        Case 19
                            Outp = Inp * 0.00750061683
                    End Select
                Case 5
                    Select Case j
                        Case 0
                            Outp = Inp * 0.0208854342
                        Case 1
                            Outp = Inp * 0.000145037738
                        Case 2
                            Outp = Inp * 10 ^ -6
                        Case 3
                            Outp = Inp * 1 / 1000
                        Case 4
                            ' Row 4 column 5 and this entry are both 1 / 1, so converting between
                            ' these two indices in either direction returns the input unchanged.
                            Outp = Inp * 1 / 1
                        Case 5
                            Outp = Inp * 1 / 1
                        Case 6
                            Outp = Inp * 1 / 10 ^ 4
                        Case 7
                            Outp = Inp * 1 / 10 ^ 6
                        Case 8
                            Outp = Inp * 2.46083216 * 10 ^ -5
                        Case 9
                            Outp = Inp * 0.00029529986
                        Case 10
                            Outp = Inp * 7.50061682704 * 10 ^ -6
                        Case 11
                            Outp = Inp * 0.000750061683
                        Case 12
                            Outp = Inp * 0.00750061683
                        Case 13
                            ' 0.101971621 times row 13 column 5's 9.80665 is about 1.
                            Outp = Inp * 0.101971621
                        Case 14
                            Outp = Inp * 1.01971621 * 10 ^ -5
                        Case 15
                            Outp = Inp * 1 / 1 * 10 ^ 1
                        Case 16
                            Outp = Inp * 9.86923266716 * 10 ^ -6
                        Case 17
                            Outp = Inp * 1 / 10 ^ 5
                        Case 18
                            Outp = Inp * 1 / 100
                        Case 19
                            Outp = Inp * 0.00750061683
                    End Select
                Case 6
                    Select Case j
                        Case 0
                            ' 208.854342332 is ten times row 3 column 0, because row 6 column 3 is
                            ' 10.
                            Outp = Inp * 208.854342332
                        Case 1
                            Outp = Inp * 1.450377377
                        Case 2
                            Outp = Inp * 1 / 100
                        Case 3
                            Outp = Inp * 10
                        Case 4
                            Outp = Inp * 10000
                        Case 5
                            Outp = Inp * 10000
                        Case 6
                            Outp = Inp * 1 / 1
                        Case 7
                            Outp = Inp * 1 / 100
                        Case 8
                            Outp = Inp * 0.246083216
                        Case 9
                            Outp = Inp * 2.952998598
                        Case 10
                            Outp = Inp * 0.0750061683
                        Case 11
                            Outp = Inp * 7.500616827
                        Case 12
                            Outp = Inp * 75.00616827
                        Case 13
                            Outp = Inp * 1019.716212978
                        Case 14
                            ' The power is taken first, so the factor is 0.101971621. That is ten
                            ' times row 3 column 14 (0.0101971621).
                            Outp = Inp * 101.971621 * 10 ^ -3
                        Case 15
                            ' Inp = 2 gives 200000. Row 15 column 6 divides by 100000 to return.
                            Outp = Inp * 100000
                        Case 16
                            Outp = Inp * 0.0986923267
                        Case 17
                            ' Left-to-right evaluation reads this as ((Inp * 1 / 1) * 1) / 10,
                            ' which is Inp divided by 10.
                            Outp = Inp * 1 / 1 * 1 / 10
                        Case 18
                            Outp = Inp * 100
                        Case 19
                            Outp = Inp * 75.00616827
                    End Select
                Case 7
                    Select Case j
                        Case 0
                            Outp = Inp * 20885.43423315
                        Case 1
                            Outp = Inp * 145.03773773
                        Case 2
                            ' Row 2 column 7 is also 1 / 1, so indices 2 and 7 give identical
                            ' outputs for any input and convert into each other unchanged.
                            Outp = Inp * 1 / 1
                        Case 3
                            Outp = Inp * 1000 / 1
                        Case 4
                            Outp = Inp * 1 / 1 * 10 ^ 6
                        Case 5
                            Outp = Inp * 1 / 1 * 10 ^ 6
                        Case 6
                            Outp = Inp * 100 / 1
                        Case 7
                            Outp = Inp * 1 / 1
                        Case 8
                            Outp = Inp * 24.608321648
                        Case 9
                            Outp = Inp * 295.299859782
                        Case 10
                            Outp = Inp * 7.500616827
                        Case 11
                            Outp = Inp * 750.061682704
                        Case 12
                            Outp = Inp * 7500.616827042
                        Case 13
                            Outp = Inp * 101971.621297793
                        Case 14
                            Outp = Inp * 10.19716213
                        Case 15
                            Outp = Inp * 1 / 1 * 10 ^ 7
                        Case 16
                            Outp = Inp * 9.869232667
                        Case 17
                            Outp = Inp * 1 / 0.1
                        Case 18
                            Outp = Inp * 1 / 0.0001
                        Case 19
                            Outp = Inp * 7500.616827042
                    End Select
                Case 8
                    Select Case j
                        Case 0
                            Outp = Inp * 848.714289885
                        Case 1
                            Outp = Inp * 5.893849235
                        Case 2
                            ' Columns 2 to 7, 15, 17 and 18 of this row are 0.04063666 scaled by
                            ' row 2's power-of-ten ratios. Column 3 is 40.63666 (times 1000),
                            ' column 6 is 4.063666 (times 100) and column 15 is 406366.6 (times 10
                            ' ^ 7).
                            Outp = Inp * 0.04063666
                        Case 3
                            Outp = Inp * 40.63666
                        Case 4
                            ' 40.63666 * 1000 evaluates to 40636.66, so Inp = 2 gives 81273.32.
                            Outp = Inp * 40.63666 * 1000
                        Case 5
                            Outp = Inp * 40.63666 * 1000
                        Case 6
                            Outp = Inp * 4.063666
                        Case 7
                            Outp = Inp * 0.04063666
                        Case 8
                            Outp = Inp * 1
                        Case 9
                            ' Factors are written with about ten significant digits and rounded
                            ' separately, so mirror pairs are only roughly reciprocal. This 12
                            ' against 0.083333333 in row 9 column 8 makes a round trip factor of
                            ' 0.999999996.
                            Outp = Inp * 12
                        Case 10
                            Outp = Inp * 0.304800016
                        Case 11
                            ' Columns 10, 11 and 12 step by 100 and then 10, as in row 10, so
                            ' 0.304800016, 30.480001579 and 304.800015791 share their leading
                            ' digits.
                            Outp = Inp * 30.480001579
                        Case 12
                            Outp = Inp * 304.800015791
                        Case 13
                            Outp = Inp * 4143.786104327
                        Case 14
                            Outp = Inp * 0.41437861
                        Case 15
                            Outp = Inp * 406.3666 * 1000
                        Case 16
                            ' 0.401052652 times row 16 column 8's 2.493438191 is about 1.
                            Outp = Inp * 0.401052652
                        Case 17
                            Outp = Inp * 0.4063666
                        Case 18
                            Outp = Inp * 406.3666
                        Case 19
                            Outp = Inp * 304.800015791
                    End Select
                Case 9
                    Select Case j
                        Case 0
                            Outp = Inp * 70.726190824
                        Case 1
                            Outp = Inp * 0.491154103
                        Case 2
                            Outp = Inp * 0.00338638833
                        Case 3
                            ' Column 3 (3.386388333) is 1000 times column 2 (0.00338638833), and
                            ' column 15 (33863.883333333) is 10 ^ 7 times it. This is the same
                            ' spacing that row 2 sets out.
                            Outp = Inp * 3.386388333
                        Case 4
                            Outp = Inp * 3386.388333333
                        Case 5
                            Outp = Inp * 3386.388333333
                        Case 6
                            Outp = Inp * 0.338638833
                        Case 7
                            Outp = Inp * 0.00338638833
                        Case 8
                            Outp = Inp * 0.083333333
                        Case 9
                            Outp = Inp * 1
                        Case 10
                            ' Chaining two steps gives about the same result as the direct entry.
                            ' Row 8 column 9 (12) times this 0.0254000013 is 0.3048000156, close
                            ' to row 8 column 10's 0.304800016.
                            Outp = Inp * 0.0254000013
                        Case 11
                            Outp = Inp * 2.540000132
                        Case 12
                            Outp = Inp * 25.400001316
                        Case 13
                            Outp = Inp * 345.315508694
                        Case 14
                            Outp = Inp * 0.034531551
                        Case 15
                            Outp = Inp * 33863.883333333
                        Case 16
                            Outp = Inp * 0.0334210544
                        Case 17
                            Outp = Inp * 0.0338638833
                        Case 18
                            Outp = Inp * 33.863883333
                        Case 19
                            Outp = Inp * 25.400001316
                    End Select
                ' Row 10 steps by powers of ten to columns 11 and 12 (times 100 and times 1000).
                ' Row 11 column 10 (0.01) and row 12 column 10 (0.001) are the reverse directions.
                Case 10
                    Select Case j
                        Case 0
                            Outp = Inp * 2784.495557466
                        Case 1
                            Outp = Inp * 19.336774705
                        Case 2
                            Outp = Inp * 0.133322368
                        Case 3
                            ' Columns 4 and 5 write this factor times 1000 as 133.322368421 *
                            ' 1000, which is 133322.368421. Column 15's 1333223.68421 is ten times
                            ' that.
                            Outp = Inp * 133.322368421
                        Case 4
                            Outp = Inp * 133.322368421 * 1000
                        Case 5
                            Outp = Inp * 133.322368421 * 1000
                        Case 6
                            Outp = Inp * 13.332236842
                        Case 7
                            Outp = Inp * 0.133322368
                        Case 8
                            Outp = Inp * 3.280839725
                        Case 9
                            Outp = Inp * 39.370076701
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 100
                        Case 12
                            Outp = Inp * 1000
                        Case 13
                            Outp = Inp * 13595.098063156
                        Case 14
                            Outp = Inp * 1.359509806
                        Case 15
                            Outp = Inp * 1333223.68421
                        Case 16
                            ' 1.315789474 times row 16 column 10's 0.76 is about 1.00000000024, so
                            ' Inp = 0.76 gives about 1.
                            Outp = Inp * 1.315789474
                        Case 17
                            Outp = Inp * 1.333223684
                        Case 18
                            Outp = Inp * 1333.223684211
                        Case 19
                            Outp = Inp * 1000
                    End Select
                Case 11
                    Select Case j
                        Case 0
                            ' Row 11 is row 10 divided by 100 entry for entry, because row 10
                            ' column 11 is 100. Column 0 here is 27.844955575 against
                            ' 2784.495557466.
                            Outp = Inp * 27.844955575
                        Case 1
                            Outp = Inp * 0.193367747
                        Case 2
                            Outp = Inp * 0.00133322368
                        Case 3
                            Outp = Inp * 1.333223684
                        Case 4
                            Outp = Inp * 1333.223684211
                        Case 5
                            Outp = Inp * 1333.223684211
                        Case 6
                            Outp = Inp * 0.133322368
                        Case 7
                            Outp = Inp * 0.00133322368
                        Case 8
                            Outp = Inp * 0.032808397
                        Case 9
                            Outp = Inp * 0.393700767
                        Case 10
                            Outp = Inp * 0.01
                        Case 11
                            Outp = Inp * 1
                        Case 12
                            ' Inp = 3 gives 30. Row 12 column 11 multiplies by 0.1 to go back.
                            Outp = Inp * 10
                        Case 13
                            Outp = Inp * 135.950980632
                        Case 14
                            Outp = Inp * 0.0135950981
                        Case 15
                            Outp = Inp * 13332.236842105
                        Case 16
                            Outp = Inp * 0.0131578947
                        Case 17
                            Outp = Inp * 0.0133322368
                        Case 18
                            Outp = Inp * 13.332236842
                        Case 19
                            Outp = Inp * 10
                    End Select
                Case 12
                    Select Case j
                        Case 0
                            Outp = Inp * 2.784495557
                        Case 1
                            Outp = Inp * 0.0193367747
                        Case 2
                            Outp = Inp * 0.000133322368
                        Case 3
                            Outp = Inp * 0.133322368
                        Case 4
                            Outp = Inp * 133.322368421
                        Case 5
                            Outp = Inp * 133.322368421
                        Case 6
                            Outp = Inp * 0.0133322368
                        Case 7
                            Outp = Inp * 0.000133322368
                        Case 8
                            Outp = Inp * 0.00328083973
                        Case 9
                            Outp = Inp * 0.0393700767
                        Case 10
                            Outp = Inp * 0.001
                        Case 11
                            Outp = Inp * 0.1
                        Case 12
                            Outp = Inp * 1
                        Case 13
                            Outp = Inp * 13.595098063
                        Case 14
                            Outp = Inp * 0.00135950981
                        Case 15
                            ' 1333.223684211 times row 15 column 12's 0.000750061683 is about 1.
                            Outp = Inp * 1333.223684211
                        Case 16
                            Outp = Inp * 0.00131578947
                        Case 17
                            Outp = Inp * 0.00133322368
                        Case 18
                            Outp = Inp * 1.333223684
                        Case 19
                            ' Converting from index 12 to index 19 returns the input unchanged, so
                            ' Inp = 5 gives 5.
                            Outp = Inp * 1
                    End Select
                Case 13
                    Select Case j
                        Case 0
                            Outp = Inp * 0.204816144
                        Case 1
                            Outp = Inp * 0.00142233433
                        Case 2
                            ' 9.80665 * 10 ^ -6 is 0.00000980665, so Inp = 100000 gives 0.980665.
                            Outp = Inp * 9.80665 * 10 ^ -6
                        Case 3
                            Outp = Inp * 9.80665 * 10 ^ -3
                        Case 4
                            Outp = Inp * 9.80665
                        Case 5
                            Outp = Inp * 9.80665
                        Case 6
                            Outp = Inp * 9.80665 * 10 ^ -4
                        Case 7
                            Outp = Inp * 9.80665 * 10 ^ -6
                        Case 8
                            ' 24.13251975 * 10 ^ -5 is 0.0002413251975. Times row 8 column 13's
                            ' 4143.786104327, it comes to about 1.0000000001.
                            Outp = Inp * 24.13251975 * 10 ^ -5
                        Case 9
                            Outp = Inp * 0.00289590237
                        Case 10
                            ' 73.5559240069 / 1000000 is 0.0000735559240069, the same scale as the
                            ' neighbouring entries written as decimals.
                            Outp = Inp * 73.5559240069 / 1000000
                        Case 11
                            Outp = Inp * 0.0073555924
                        Case 12
                            Outp = Inp * 0.073555924
                        Case 13
                            Outp = Inp * 1
                        Case 14
                            Outp = Inp * 0.0001
                        Case 15
                            ' 98.0665 is ten times column 4's 9.80665, matching the 10 in row 4
                            ' column 15.
                            Outp = Inp * 98.0665
                        Case 16
                            ' 9.67841105 * 10 ^ -5 times row 16 column 13's 10332.274527999 is
                            ' about 1.
                            Outp = Inp * 9.67841105 * 10 ^ -5
                        Case 17
                            Outp = Inp * 9.80665 * 10 ^ -5
                        Case 18
                            Outp = Inp * 0.0980665
                        Case 19
                            Outp = Inp * 0.073555924
                    End Select
                Case 14
                    Select Case j
                        Case 0
                            ' Row 14 is row 13 times 10000, because row 14 column 13 is 10000.
                            ' Column 3 here is 98.0665 against 0.00980665 in row 13.
                            Outp = Inp * 2048.161436225
                        Case 1
                            Outp = Inp * 14.223343307
                        Case 2
                            Outp = Inp * 0.0980665
                        Case 3
                            Outp = Inp * 98.0665
                        Case 4
                            ' 98.0665 * 1000 is 98066.5, and Inp = 2 gives 196133.
                            Outp = Inp * 98.0665 * 1000
                        Case 5
                            Outp = Inp * 98.0665 * 1000
                        Case 6
                            Outp = Inp * 9.80665
                        Case 7
                            Outp = Inp * 0.0980665
                        Case 8
                            Outp = Inp * 2.413251975
                        Case 9
                            Outp = Inp * 28.959023699
                        Case 10
                            Outp = Inp * 0.73555924
                        Case 11
                            Outp = Inp * 73.555924007
                        Case 12
                            Outp = Inp * 735.559240069
                        Case 13
                            ' 1 * 10000 here mirrors 0.0001 in row 13 column 14.
                            Outp = Inp * 1 * 10000
                        Case 14
                            Outp = Inp * 1
                        Case 15
                            ' 9.80665 * 100000 is 980665, ten times column 4's 98066.5, as in
                            ' every row where columns 4 and 15 differ by a factor of 10.
                            Outp = Inp * 9.80665 * 100000
                        Case 16
                            Outp = Inp * 0.967841105
                        Case 17
                            Outp = Inp * 0.980665
                        Case 18
                            Outp = Inp * 980.665
                        Case 19
                            Outp = Inp * 735.559240069
                    End Select
                ' Row 15 holds the smallest factors in the table. Its columns 4 and 5 (0.1) mirror
                ' the 10 in rows 4 and 5, column 15.
                Case 15
                    Select Case j
                        Case 0
                            ' 2.08854342 / 1000 is 0.00208854342, the same number row 0 divides by
                            ' in column 15. Inp = 1000 gives 2.08854342.
                            Outp = Inp * 2.08854342 / 1000
                        Case 1
                            Outp = Inp * 1.45037738 / 100000
                        Case 2
                            ' This is Inp / 10000000; with Inp = 2 the result is 0.0000002.
                            Outp = Inp * 1 / 1 / 10 ^ 7
                        Case 3
                            ' Left-to-right evaluation divides by 1 and then by 10000. Inp = 50000
                            ' gives 5, the reverse of row 3 column 15.
                            Outp = Inp * 1 / 1 / 10000
                        Case 4
                            Outp = Inp * 0.1
                        Case 5
                            Outp = Inp * 0.1
                        Case 6
                            Outp = Inp * 1 / 1 / 100000
                        Case 7
                            Outp = Inp * 1 / 1 / 10 ^ 7
                        Case 8
                            Outp = Inp * 2.46083216485 / 1000000
                        Case 9
                            Outp = Inp * 0.000029529986
                        Case 10
                            ' 0.000000750061683 is roughly the reciprocal of row 10 column 15, so
                            ' Inp = 1333223.68421 gives about 1.
                            Outp = Inp * 0.000000750061683
                        Case 11
                            Outp = Inp * 0.0000750061683
                        Case 12
                            Outp = Inp * 0.000750061683
                        Case 13
                            Outp = Inp * 10.1971621 / 1000
                        Case 14
                            Outp = Inp * 1.01971621298 / 1000000
                        Case 15
                            Outp = Inp * 1 / 1
                        Case 16
                            ' 10 ^ 7 is computed before the division, so the factor is
                            ' 0.000000986923266716.
                            Outp = Inp * 9.86923266716 / 10 ^ 7
                        Case 17
                            ' Inp = 3000000 gives 3. Row 17 column 15 multiplies by 10 ^ 6 to go
                            ' back.
                            Outp = Inp * 1 / 10 ^ 6
                        Case 18
                            Outp = Inp * 1 / 1000
                        Case 19
                            Outp = Inp * 0.000750061683
                    End Select
                ' Row 16 column 12 is 760, and row 12 column 16 is 0.00131578947. The product of
                ' the two is about 0.9999999972.
                Case 16
                    Select Case j
                        Case 0
                            Outp = Inp * 2116.216623674
                        Case 1
                            Outp = Inp * 14.695948776
                        Case 2
                            Outp = Inp * 0.101325
                        Case 3
                            Outp = Inp * 101.325
                        Case 4
                            ' 101.325 * 1000 is 101325, so Inp = 2 gives 202650.
                            Outp = Inp * 101.325 * 1000
                        Case 5
                            Outp = Inp * 101.325 * 1000
                        Case 6
                            Outp = Inp * 10.1325
                        Case 7
                            Outp = Inp * 0.101325
                        Case 8
                            Outp = Inp * 2.493438191
                        Case 9
                            Outp = Inp * 29.921258292
                        Case 10
                            ' Columns 10, 11 and 12 hold 0.76, 76 and 760. They follow the steps
                            ' of 100 and 10 that row 10 sets between these columns.
                            Outp = Inp * 0.76
                        Case 11
                            Outp = Inp * 76
                        Case 12
                            Outp = Inp * 760
                        Case 13
                            Outp = Inp * 10332.274527999
                        Case 14
                            Outp = Inp * 1.033227453
                        Case 15
                            ' 1.01325 * 1000000 is 1013250, which is 10 ^ 7 times column 2's
                            ' 0.101325.
                            Outp = Inp * 1.01325 * 1000000
                        Case 16
                            Outp = Inp * 1
                        Case 17
                            ' 1.01325 times row 17 column 16's 0.986923267 is about 1.
                            Outp = Inp * 1.01325
                        Case 18
                            Outp = Inp * 1013.25
                        Case 19
                            Outp = Inp * 760
                    End Select
                Case 17
                    Select Case j
                        Case 0
                            ' 2.088543423 * 1000 is 2088.543423, while row 0 column 17 divides by
                            ' 2088.543423315. The two directions therefore differ in the tenth
                            ' significant digit.
                            Outp = Inp * 2.088543423 * 1000
                        Case 1
                            ' 14.503773773 is one tenth of row 2 column 1 (145.03773773), because
                            ' row 17 column 2 is 1 / 10.
                            Outp = Inp * 14.503773773
                        Case 2
                            Outp = Inp * 1 / 10
                        Case 3
                            ' Left to right this is ((Inp * 1) / 1) * 100, so Inp = 0.5 gives 50.
                            Outp = Inp * 1 / 1 * 100
                        Case 4
                            Outp = Inp * 1 / 1 * 10 ^ 5
                        Case 5
                            Outp = Inp * 1 / 1 * 10 ^ 5
                        Case 6
                            Outp = Inp * 1 / 1 * 10
                        Case 7
                            Outp = Inp * 1 / 10
                        Case 8
                            Outp = Inp * 2.460832165
                        Case 9
                            Outp = Inp * 29.529985978
                        Case 10
                            Outp = Inp * 0.750061683
                        Case 11
                            Outp = Inp * 75.00616827
                        Case 12
                            Outp = Inp * 750.061682704
                        Case 13
                            ' 10197.162129779 times row 13 column 17's 9.80665 * 10 ^ -5 is about
                            ' 1.
                            Outp = Inp * 10197.162129779
                        Case 14
                            Outp = Inp * 1.019716213
                        Case 15
                            Outp = Inp * 1 / 1 * 10 ^ 6
                        Case 16
                            Outp = Inp * 0.986923267
                        Case 17
                            Outp = Inp * 1 / 1
                        Case 18
                            Outp = Inp * 1 / 1 * 1000
                        Case 19
                            Outp = Inp * 750.061682704
                    End Select
                Case 18
                    Select Case j
                        Case 0
                            ' 2.088543423 is the same number row 0 divides by in column 18.
                            ' Converting 1 from index 18 to index 0 and back therefore returns 1
                            ' up to floating-point rounding.
                            Outp = Inp * 2.088543423
                        Case 1
                            Outp = Inp * 1.450377377 / 100
                        Case 2
                            ' 10 ^ 4 is computed first, and the two divisions then run in order.
                            ' Inp = 30000 gives 3, the reverse of row 2 column 18.
                            Outp = Inp * 1 / 1 / 10 ^ 4
                        Case 3
                            ' Left-to-right evaluation makes this Inp / 10, the reverse of row 3
                            ' column 18 (times 10).
                            Outp = Inp * 1 / 10 / 1
                        Case 4
                            Outp = Inp * 1 / 1 * 100
                        Case 5
                            Outp = Inp * 1 / 1 * 100
                        Case 6
                            Outp = Inp * 1 / 100
                        Case 7
                            Outp = Inp * 1 / 10000
                        Case 8
                            Outp = Inp * 0.00246083216
                        Case 9
                            Outp = Inp * 0.029529986
                        Case 10
                            Outp = Inp * 0.000750061683
                        Case 11
                            Outp = Inp * 0.0750061683
                        Case 12
                            Outp = Inp * 0.750061683
                        Case 13
                            Outp = Inp * 10.19716213
                        Case 14
                            ' 1.01971621 / 1000 is 0.00101971621, one tenth of row 3 column 14,
                            ' because row 18 column 3 divides by 10.
                            Outp = Inp * 1.01971621 / 1000
                        Case 15
                            ' Inp = 0.004 gives 4. Row 15 column 18 divides by 1000 to go back.
                            Outp = Inp * 1 / 1 * 1000
                        Case 16
                            Outp = Inp * 0.000986923267
                        Case 17
                            ' Inp = 2500 gives 2.5, the reverse of row 17 column 18 (times 1000).
                            Outp = Inp * 1 / 1 / 1000
                        Case 18
                            Outp = Inp * 1
                        Case 19
                            Outp = Inp * 0.750061683
                    End Select
                ' This row must stay identical to row 12, since columns 12 and 19 are treated as
                ' one scale everywhere. Its diagonal, column 19, and its column 12 are both 1.
                Case 19
                    Select Case j
                        Case 0
                            ' Inp = 10 gives 27.84495557, the same result as picking index 12 as
                            ' the input unit.
                            Outp = Inp * 2.784495557
                        Case 1
                            Outp = Inp * 0.0193367747
                        Case 2
                            Outp = Inp * 0.000133322368
                        Case 3
                            Outp = Inp * 0.133322368
                        Case 4
                            Outp = Inp * 133.322368421
                        Case 5
                            Outp = Inp * 133.322368421
                        Case 6
                            Outp = Inp * 0.0133322368
                        Case 7
                            Outp = Inp * 0.000133322368
                        Case 8
                            Outp = Inp * 0.00328083973
                        Case 9
                            Outp = Inp * 0.0393700767
                        Case 10
                            ' Inp = 1000 gives 1, the same as row 12 column 10.
                            Outp = Inp * 0.001
                        Case 11
                            Outp = Inp * 0.1
                        Case 12
                            Outp = Inp * 1
                        Case 13
                            Outp = Inp * 13.595098063
                        Case 14
                            Outp = Inp * 0.00135950981
                        Case 15
                            Outp = Inp * 1333.223684211
                        Case 16
                            ' With the same 0.00131578947 as row 12, Inp = 760 gives about
                            ' 0.9999999972 from index 19 as well.
                            Outp = Inp * 0.00131578947
                        Case 17
                            Outp = Inp * 0.00133322368
                        Case 18
                            Outp = Inp * 1.333223684
                        Case 19
                            Outp = Inp * 1
                    End Select
            End Select
            ' This line is reached only for numeric input, so after a warning the output box still
            ' shows the previous result.
            OutputprTxt.Text = Outp
        End If
    End Sub
End Class

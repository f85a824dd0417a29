Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the value typed in InputpoTxt from the unit at InputpoLis index i to the unit at
    ''' OutputpoLis index j with one multiplication, taking the factor from a 13 by 13 table of
    ''' nested Select Case blocks, and writes the product to OutputpoTxt. i, j, Inp and Outp are not
    ''' declared here, so they are shared with Button20_Click and Button21_Click, which use the same
    ''' names.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' The labels and indices are read before the number is checked, so the labels show the
        ' chosen units even when the input is rejected.
        InputpoLb.Text = InputpoLis.SelectedItem 'Get the selected item in Inputpolis
        OutputpoLb.Text = OutputpoLis.SelectedItem 'Get the selected item in Outputpolis
        ' SelectedIndex is -1 when a list has nothing selected; OutputpoTxt is then emptied and
        ' nothing is converted.
        i = InputpoLis.SelectedIndex 'Get the index to InputpoLis
        j = OutputpoLis.SelectedIndex 'Get the index to OutputpoLis
        ' Clearing the result on a missing selection keeps an earlier number from standing beside
        ' the unit labels just updated.
        If i = -1 Or j = -1 Then
            OutputpoTxt.Text = ""
            Exit Sub
        End If

        ' An index above 12 in either list matches no Case below. Outp then keeps its previous
        ' value, which may have been set by another converter, and that value is written to
        ' OutputpoTxt.
        Inp = InputpoTxt.Text 'Get the input value

        ' An empty or blank box fails IsNumeric and only shows the message. OutputpoTxt keeps its
        ' old text in that case.
        If Not IsNumeric(Inp) Then

            ' No Exit Sub is needed here, because the whole conversion sits in the Else branch
            ' that this path skips.
            MessageBox.Show("Input value is not a number")


        Else

            ' Convertion algorithm

            Select Case i
                ' The outer Select is the source row (i) and the inner one is the target column
                ' (j). Both lists must keep the same item order, because one index numbering
                ' serves both. Every diagonal entry is 1. Entry (j, i) should be the reciprocal of
                ' entry (i, j). For example, 4→9 is ×1.359621155 and 9→4 is ×0.735499, and their
                ' product is about 1.0000. When a factor changes, its mirror entry has to change
                ' with it.
                Case 0
                    Select Case j
                        Case 0
                            ' This is the only case that assigns the string straight to the Single
                            ' without multiplying. The result is the same as multiplying by 1.
                            Outp = Inp
                        Case 1
                            ' 0.0166666667 is 1/60, the mirror of row 1 column 0.
                            Outp = Inp * 0.0166666667
                        Case 2
                            Outp = Inp * 0.000277777778
                        Case 3
                            ' Column 3 is column 4 divided by 1000: 0.00029307107 / 1000 =
                            ' 0.000000293071070172 to the digits shown. Column 5 is column 4 times
                            ' 1000.
                            Outp = Inp * 0.000000293071070172
                        Case 4
                            Outp = Inp * 0.00029307107
                        Case 5
                            Outp = Inp * 0.29307107
                        Case 6
                            Outp = Inp * 0.29307107
                        Case 7
                            ' Columns 7 and 8 differ by row 8's factor of 3.6: 0.0700456669 × 3.6
                            ' ≈ 0.252164401.
                            Outp = Inp * 0.252164401
                        Case 8
                            ' 0.0700456669 pairs with row 8 column 0, 14.276400593, and their
                            ' product is about 1.
                            Outp = Inp * 0.0700456669
                        Case 9
                            ' 0.000398465627 is the reciprocal of row 9 column 0: 1 /
                            ' 2509.626759024 ≈ 0.000398465627.
                            Outp = Inp * 0.000398465627
                        Case 10
                            ' Columns 10, 11 and 12 fall by 60 each: 778.169262266 / 60 ≈
                            ' 12.969487704, and 12.969487704 / 60 ≈ 0.216158128.
                            Outp = Inp * 778.169262266
                        Case 11
                            Outp = Inp * 12.969487704
                        Case 12
                            Outp = Inp * 0.216158128
                    End Select
                ' Rows 0, 1 and 2 step by factors of 60. For example, 1 in unit 2 gives 60 in unit
                ' 1 and 3600 in unit 0, and the reverse factors are 1/60 and 1/3600.
                Case 1
                    Select Case j
                        Case 0
                            Outp = Inp * 60
                        Case 1
                            Outp = Inp * 1
                        Case 2
                            Outp = Inp * 0.0166666667
                        Case 3
                            Outp = Inp * 0.0000175842642
                        Case 4
                            Outp = Inp * 0.0175842642
                        Case 5
                            ' Row 1 is row 0 times 60, for example 0.29307107 × 60 ≈ 17.58426421
                            ' in columns 5 and 6.
                            Outp = Inp * 17.58426421
                        Case 6
                            Outp = Inp * 17.58426421
                        Case 7
                            ' 15.129864043 is row 0 column 7 times 60: 0.252164401 × 60 ≈
                            ' 15.12986.
                            Outp = Inp * 15.129864043
                        Case 8
                            Outp = Inp * 4.202740012
                        Case 9
                            ' 0.0239079376 is 0.000398465627 × 60, so column 9 follows the 60 step
                            ' too.
                            Outp = Inp * 0.0239079376
                        Case 10
                            ' 46690.155735958 is 778.169262266 × 60, row 0's column 10 scaled by
                            ' the same 60.
                            Outp = Inp * 46690.155735958
                        Case 11
                            Outp = Inp * 778.169262266
                        Case 12
                            Outp = Inp * 12.969487704
                    End Select

                Case 2
                    Select Case j
                        Case 0
                            Outp = Inp * 3600
                        Case 1
                            Outp = Inp * 60
                        Case 2
                            Outp = Inp * 1
                        Case 3
                            Outp = Inp * 0.00105505585
                        Case 4
                            ' Row 2 is row 0 times 3600: 0.00029307107 × 3600 ≈ 1.055055853.
                            Outp = Inp * 1.055055853
                        Case 5
                            Outp = Inp * 1055.05585262
                        Case 6
                            Outp = Inp * 1055.05585262
                        Case 7
                            ' 907.791842598 is 1.055055853 × 860.420650096, the route through unit
                            ' 4.
                            Outp = Inp * 907.791842598
                        Case 8
                            Outp = Inp * 252.164400722
                        Case 9
                            Outp = Inp * 1.434476257
                        Case 10
                            ' 2801409.34416 continues the chain: 46690.155735958 × 60 ≈
                            ' 2801409.344.
                            Outp = Inp * 2801409.34416
                        Case 11
                            Outp = Inp * 46690.155735958
                        Case 12
                            Outp = Inp * 778.169262266
                    End Select
                ' Rows 3, 4 and 5 step by factors of 1000. For example, 2 in unit 3 gives 2000 in
                ' unit 4 and 2000000 in unit 5.
                Case 3
                    Select Case j
                        Case 0
                            ' 3412141.63313 is the reciprocal of row 0 column 3: 1 /
                            ' 0.000000293071070172 ≈ 3412141.633.
                            Outp = Inp * 3412141.63313
                        Case 1
                            ' 56869.027218799 is 3412141.63313 / 60, the 60 step between columns 0
                            ' and 1 seen from the other side.
                            Outp = Inp * 56869.027218799
                        Case 2
                            Outp = Inp * 947.817120313
                        Case 3
                            Outp = Inp * 1
                        Case 4
                            Outp = Inp * 1000
                        Case 5
                            Outp = Inp * 1000000
                        Case 6
                            Outp = Inp * 1000000
                        Case 7
                            ' 860420.650095602 is 1000000 × 0.86042065, going through unit 5.
                            Outp = Inp * 860420.650095602
                        Case 8
                            ' 239005.736137667 is 1000000 / 4.184.
                            Outp = Inp * 239005.736137667
                        Case 9
                            ' 1359.621155161 pairs with row 9 column 3, 0.000735499, and their
                            ' product is about 1.0000.
                            Outp = Inp * 1359.621155161
                        Case 10
                            ' 2655223737.4 is the largest factor in the table, and it pairs with
                            ' row 10 column 3, 0.000000000376616096759.
                            Outp = Inp * 2655223737.4
                        Case 11
                            Outp = Inp * 44253728.9566
                        Case 12
                            Outp = Inp * 737562.149277265
                    End Select
                Case 4
                    Select Case j
                        Case 0
                            ' Row 4 is row 3 divided by 1000, matching row 3 column 4:
                            ' 3412141.63313 / 1000 ≈ 3412.141633.
                            Outp = Inp * 3412.141633128
                        Case 1
                            Outp = Inp * 56.869027219
                        Case 2
                            Outp = Inp * 0.94781712
                        Case 3
                            Outp = Inp * 0.001
                        Case 4
                            Outp = Inp * 1
                        Case 5
                            Outp = Inp * 1000
                        Case 6
                            Outp = Inp * 1000
                        Case 7
                            ' Row 4's columns 7 to 12 are row 3's divided by 1000, for example
                            ' 860420.650095602 / 1000 ≈ 860.420650096.
                            Outp = Inp * 860.420650096
                        Case 8
                            Outp = Inp * 239.005736138
                        Case 9
                            Outp = Inp * 1.359621155
                        Case 10
                            Outp = Inp * 2655223.7374
                        Case 11
                            Outp = Inp * 44253.728956636
                        Case 12
                            ' 737.562149277 pairs with row 12 column 4, 0.00135581795.
                            Outp = Inp * 737.562149277
                    End Select

                ' Rows 5 and 6 are identical, and so are columns 5 and 6 in every row. The two
                ' list entries convert as one unit, so an edit to one must be copied to the other.
                Case 5
                    Select Case j
                        Case 0
                            ' Row 5 is row 4 divided by 1000: 3412.141633128 / 1000 ≈ 3.412141633.
                            Outp = Inp * 3.412141633
                        Case 1
                            Outp = Inp * 0.0568690272
                        Case 2
                            Outp = Inp * 0.00094781712
                        Case 3
                            Outp = Inp * 0.000001
                        Case 4
                            Outp = Inp * 0.001
                        Case 5
                            Outp = Inp * 1
                        Case 6
                            Outp = Inp * 1
                        Case 7
                            ' 0.86042065 is the reciprocal of row 7 column 5, 1.162222222.
                            Outp = Inp * 0.86042065
                        Case 8
                            ' 0.239005736 is 1 / 4.184, the mirror of row 8 column 5.
                            Outp = Inp * 0.239005736
                        Case 9
                            ' 0.00135962116 is 1 / 735.499, the mirror of row 9 column 5.
                            Outp = Inp * 0.00135962116
                        Case 10
                            ' 2655.223737398 is 1 / 0.000376616097, the mirror of row 10 column 5.
                            Outp = Inp * 2655.223737398
                        Case 11
                            Outp = Inp * 44.253728957
                        Case 12
                            ' 0.737562149 pairs with row 12 column 5, 1.355817948, and their
                            ' product is about 1.
                            Outp = Inp * 0.737562149
                    End Select
                Case 6
                    Select Case j
                        Case 0
                            Outp = Inp * 3.412141633
                        Case 1
                            Outp = Inp * 0.0568690272
                        Case 2
                            Outp = Inp * 0.00094781712
                        Case 3
                            Outp = Inp * 0.000001
                        Case 4
                            Outp = Inp * 0.001
                        Case 5
                            Outp = Inp * 1
                        Case 6
                            Outp = Inp * 1
                        Case 7
                            Outp = Inp * 0.86042065
                        Case 8
                            Outp = Inp * 0.239005736
                        Case 9
                            Outp = Inp * 0.00135962116
                        Case 10
                            Outp = Inp * 2655.223737398
                        Case 11
                            Outp = Inp * 44.253728957
                        Case 12
                            Outp = Inp * 0.737562149
                    End Select
                Case 7
                    Select Case j
                        Case 0
                            ' Row 7 is row 8 divided by 3.6: 14.276400593 / 3.6 ≈ 3.965666831.
                            Outp = Inp * 3.965666831
                        Case 1
                            Outp = Inp * 0.0660944472
                        Case 2
                            Outp = Inp * 0.00110157412
                        Case 3
                            ' Columns 3, 4 and 5 of this row step by 1000 from 1.162222222, the
                            ' factor from row 7 to column 5.
                            Outp = Inp * 0.00000116222222222
                        Case 4
                            Outp = Inp * 0.00116222222
                        Case 5
                            Outp = Inp * 1.162222222
                        Case 6
                            Outp = Inp * 1.162222222
                        Case 7
                            Outp = Inp * 1
                        Case 8
                            ' 0.277777778 is 1/3.6, the mirror of row 8 column 7.
                            Outp = Inp * 0.277777778
                        Case 9
                            Outp = Inp * 0.00158018192
                        Case 10
                            ' 3085.960032576 is 1.162222222 × 2655.223737398, going through unit
                            ' 5.
                            Outp = Inp * 3085.960032576
                        Case 11
                            Outp = Inp * 51.43266721
                        Case 12
                            Outp = Inp * 0.85721112
                    End Select
                ' Row 8 holds the round factors 4.184 to columns 5 and 6 and 3.6 to column 7. The
                ' other entries in this row are consistent with them. For example, 4.184 / 3.6 ≈
                ' 1.162222, which is row 7's factor to column 5.
                Case 8
                    Select Case j
                        Case 0
                            ' 14.276400593 is 4.184 × 3.412141633: from unit 8 to unit 5, then row
                            ' 5 to column 0.
                            Outp = Inp * 14.276400593
                        Case 1
                            Outp = Inp * 0.23794001
                        Case 2
                            ' 0.00396566683 is 14.276400593 / 3600, since row 2 column 0 is 3600.
                            Outp = Inp * 0.00396566683
                        Case 3
                            Outp = Inp * 0.000004184
                        Case 4
                            Outp = Inp * 0.004184
                        Case 5
                            Outp = Inp * 4.184
                        Case 6
                            Outp = Inp * 4.184
                        Case 7
                            Outp = Inp * 3.6
                        Case 8
                            Outp = Inp * 1
                        Case 9
                            Outp = Inp * 0.00568865491
                        Case 10
                            ' 11109.456117274 is 4.184 × 2655.223737398, by the same route through
                            ' column 5.
                            Outp = Inp * 11109.456117274
                        Case 11
                            ' 185.157601955 is 11109.456117274 / 60, keeping the 60 step between
                            ' columns 10 and 11.
                            Outp = Inp * 185.157601955
                        Case 12
                            Outp = Inp * 3.085960033
                    End Select
                Case 9
                    Select Case j
                        Case 0
                            Outp = Inp * 2509.626759024
                        Case 1
                            Outp = Inp * 41.82711265
                        Case 2
                            Outp = Inp * 0.697118544
                        Case 3
                            Outp = Inp * 0.000735499
                        Case 4
                            ' Row 9 is built from 0.735499 by the 1000 steps: 0.000735499,
                            ' 0.735499 and 735.499 in columns 3 to 6.
                            Outp = Inp * 0.735499
                        Case 5
                            Outp = Inp * 735.499
                        Case 6
                            Outp = Inp * 735.499
                        Case 7
                            Outp = Inp * 632.838527725
                        Case 8
                            ' 175.788479924 is 735.499 × 0.239005736, going through unit 5.
                            Outp = Inp * 175.788479924
                        Case 9
                            Outp = Inp * 1
                        Case 10
                            ' 1952914.40363 is 735.499 × 2655.223737398, reached through unit 5.
                            Outp = Inp * 1952914.40363
                        Case 11
                            Outp = Inp * 32548.573393877
                        Case 12
                            Outp = Inp * 542.476223231
                    End Select
                ' Rows 10, 11 and 12 step by 60 in the same way as rows 0 to 2. 10→11 is
                ' ×0.0166666667, 11→10 is ×60 and 12→10 is ×3600.
                Case 10
                    Select Case j
                        Case 0
                            ' 0.00128506746 is the reciprocal of row 0 column 10: 1 /
                            ' 778.169262266 ≈ 0.00128506746.
                            Outp = Inp * 0.00128506746
                        Case 1
                            ' Columns 0, 1 and 2 of this row fall by 60 each: 0.00128506746 / 60 ≈
                            ' 0.0000214177911.
                            Outp = Inp * 0.0000214177911
                        Case 2
                            Outp = Inp * 0.000000356963184293
                        Case 3
                            ' This factor, about 3.77E-10, is the smallest in the table. Columns
                            ' 3, 4 and 5 again step by 1000.
                            Outp = Inp * 0.000000000376616096759
                        Case 4
                            Outp = Inp * 0.000000376616096759
                        Case 5
                            Outp = Inp * 0.000376616097
                        Case 6
                            Outp = Inp * 0.000376616097
                        Case 7
                            Outp = Inp * 0.000324048267
                        Case 8
                            ' 0.0000900134074 is 0.000376616097 × 0.239005736, going through unit
                            ' 5.
                            Outp = Inp * 0.0000900134074
                        Case 9
                            Outp = Inp * 0.000000512055212527
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 0.0166666667
                        Case 12
                            Outp = Inp * 0.000277777778
                    End Select
                Case 11
                    Select Case j
                        Case 0
                            ' Row 11 is row 10 times 60: 0.00128506746 × 60 ≈ 0.0771040478.
                            Outp = Inp * 0.0771040478
                        Case 1
                            Outp = Inp * 0.00128506746
                        Case 2
                            Outp = Inp * 0.0000214177911
                        Case 3
                            Outp = Inp * 0.0000000225969658055
                        Case 4
                            Outp = Inp * 0.0000225969658
                        Case 5
                            Outp = Inp * 0.0225969658
                        Case 6
                            Outp = Inp * 0.0225969658
                        Case 7
                            ' 0.019442896 is 0.0225969658 × 0.86042065, the route through unit 5.
                            Outp = Inp * 0.019442896
                        Case 8
                            Outp = Inp * 0.00540080445
                        Case 9
                            Outp = Inp * 0.0000307233128
                        Case 10
                            ' 60 here and 0.0166666667 at row 10 column 11 multiply to about 1.
                            Outp = Inp * 60
                        Case 11
                            Outp = Inp * 1
                        Case 12
                            Outp = Inp * 0.0166666667
                    End Select
                Case 12
                    Select Case j
                        Case 0
                            ' Row 12 is row 11 times 60: 0.0771040478 × 60 ≈ 4.626242868.
                            Outp = Inp * 4.626242868
                        Case 1
                            Outp = Inp * 0.0771040478
                        Case 2
                            Outp = Inp * 0.00128506746
                        Case 3
                            ' Row 12 column 3 has the same leading digits as columns 4 and 5: it
                            ' is 1.355817948 divided by 1000000.
                            Outp = Inp * 0.00000135581794833
                        Case 4
                            Outp = Inp * 0.00135581795
                        Case 5
                            Outp = Inp * 1.355817948
                        Case 6
                            Outp = Inp * 1.355817948
                        Case 7
                            ' 1.166573761 is 1.355817948 × 0.86042065, the path through unit 5 and
                            ' then row 5 column 7.
                            Outp = Inp * 1.166573761
                        Case 8
                            Outp = Inp * 0.324048267
                        Case 9
                            ' 0.00184339877 is 1.355817948 × 0.00135962116, again going through
                            ' unit 5.
                            Outp = Inp * 0.00184339877
                        Case 10
                            Outp = Inp * 3600
                        Case 11
                            Outp = Inp * 60
                        Case 12
                            Outp = Inp * 1
                    End Select
            End Select

            ' Converting the Single to text uses its default formatting. Large results come out in
            ' exponent form. For example, 3 from row 3 to column 10 gives 3 × 2655223737.4 =
            ' 7965671212.2, which is shown as about 7.965671E+09.
            OutputpoTxt.Text = Outp

        End If


    End Sub

End Class

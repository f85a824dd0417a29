Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the typed value from the unit picked in InputthLis to the unit picked in
    ''' OutputthLis by multiplying it by one fixed factor, then shows the result in OutputthTxt.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' The labels are set before the numeric check, so they show the chosen units even when the
        ' value is then rejected.
        InputthLb.Text = InputthLis.SelectedItem
        ' The conversion below reads only the two indexes. The label text is never parsed, so the
        ' table rows stay matched to units purely through the item order of the two lists.
        OutputthLb.Text = OutputthLis.SelectedItem
        ' SelectedIndex is -1 when a list has no selection; the result box is then emptied and
        ' nothing is converted.
        i = InputthLis.SelectedIndex
        ' i and j are not declared in this handler, so they keep their values after it returns.
        ' Both are overwritten here on every click before any use.
        j = OutputthLis.SelectedIndex
        ' Or evaluates both comparisons, which costs nothing here because neither has a side
        ' effect. A selection in only one of the two lists is treated the same as no selection at
        ' all.
        If i = -1 Or j = -1 Then
            ' Clearing the box keeps the result of an earlier click from appearing beside labels
            ' that may already name other units after the two assignments above.
            OutputthTxt.Text = ""
            ' Leaving here stops before Inp is read, so Inp and Outp keep whatever values they
            ' held from the previous conversion.
            Exit Sub
        End If
        ' Inp stays a String here. The conversion to a number happens inside each multiplication
        ' below.
        Inp = InputthTxt.Text
        ' Without this check, an empty or non-numeric string would throw InvalidCastException when
        ' it is converted in the multiplication.
        If Not IsNumeric(Inp) Then
            ' The style argument 0 gives a box with only an OK button. Control then skips the Else
            ' branch, so OutputthTxt keeps whatever it showed before. The missing-selection case
            ' above empties it instead.
            MsgBox("Input value is not a number", 0)
        Else
            ' The factors form a 13 by 13 table: row i is the input unit and column j is the
            ' output unit. The Case numbers must follow the item order of both lists, so a
            ' reordered list needs the table reordered to match. Mirrored entries are reciprocals
            ' of each other, so changing one factor means changing its partner too.
            Select Case i
                ' IsNumeric and the implicit String conversions in the branches both follow the
                ' current culture, so any text that passes the check also converts. If i or j is
                ' above 12, no Case matches and Outp is not assigned, so the last line shows the
                ' value Outp already held.
                Case 0
                    Select Case j
                        ' Every diagonal entry amounts to multiplying by 1. Here it is a plain
                        ' assignment. Other rows use an explicit factor of 1 or an expression
                        ' equal to 1.
                        Case 0
                            ' Same as multiplying by 1: the string is converted straight to
                            ' Single.
                            Outp = Inp '1
                        Case 1
                            ' An input of 5 gives 60. Its mirror entry, row 1 column 0, holds
                            ' 0.0833333333, which is 1/12.
                            Outp = Inp * 12.0 '2
                        ' 0.000277777778 is 1/3600, so entering 7200 gives about 2. The mirror
                        ' entry at row 2 column 0 multiplies by 3600 to go back.
                        Case 2
                            Outp = Inp * 0.000277777778 '3
                        Case 3
                            Outp = Inp * 1.73073466637E-06 '4
                        ' Entries chain through a third unit. This factor equals row 0 column 3
                        ' times the 1000 at row 3 column 4, because 1.73073466637E-06 times 1000
                        ' is 0.00173073466637. Changing one factor breaks such products unless the
                        ' related entries change with it.
                        Case 4
                            Outp = Inp * 0.00173073467 '5
                        Case 5
                            Outp = Inp * 1.730734666 '6
                        Case 6
                            Outp = Inp * 173.073466637 '7
                        Case 7
                            Outp = Inp * 0.0173073467 '8
                        Case 8
                            Outp = Inp * 0.0244225892 '9
                        Case 9
                            Outp = Inp * 6.230644799 '10
                        Case 10
                            Outp = Inp * 1.730734666 '11
                        Case 11
                            Outp = Inp * 1.489159847 '12
                        Case 12
                            ' 0.00413655513 is about 1/241.747050042, the factor at row 12 column
                            ' 0.
                            Outp = Inp * 0.00413655513 '13
                    End Select
                Case 1
                    ' Row 1 is row 0 divided by 12 in every column, because row 1 column 0 is
                    ' 1/12. For example, column 8 gives 0.0244225892 / 12 = 0.00203521577.
                    Select Case j
                        Case 0
                            ' The factor is 1/12 cut to ten places. Converting 12 gives
                            ' 0.9999999996 as a Double, and narrowing into the Single Outp rounds
                            ' that to 1.
                            Outp = Inp * 0.0833333333 '14
                        Case 1
                            Outp = Inp * 1 '15
                        Case 2
                            Outp = Inp * 2.31481481E-05 '16
                        Case 3
                            Outp = Inp * 1.44227888864E-07 '17
                        Case 4
                            Outp = Inp * 0.000144227889 '18
                        Case 5
                            Outp = Inp * 0.144227889 '19
                        Case 6
                            Outp = Inp * 14.422788886 '20
                        Case 7
                            Outp = Inp * 0.00144227889 '21
                        Case 8
                            Outp = Inp * 0.00203521577 '22
                        Case 9
                            Outp = Inp * 0.5192204 '23
                        Case 10
                            Outp = Inp * 0.144227889 '24
                        Case 11
                            Outp = Inp * 0.124096654 '25
                        Case 12
                            Outp = Inp * 0.000344712927 '26
                    End Select
                Case 2
                    ' Row 2 is row 0 times 3600 in every column, matching the 3600 at row 2 column
                    ' 0. For example, column 3 gives 1.73073466637E-06 times 3600 = 0.0062306448.
                    Select Case j
                        Case 0
                            Outp = Inp * (3600.0) '27
                        Case 1
                            ' This is 43200.
                            Outp = Inp * (3600.0 * 12.0) '28
                        Case 2
                            Outp = Inp * (1) '29
                        Case 3
                            Outp = Inp * 0.0062306448 '30
                        Case 4
                            Outp = Inp * 6.230644799 '31
                        Case 5
                            Outp = Inp * 6230.644798937 '32
                        Case 6
                            Outp = Inp * 623064.479893701 '33
                        Case 7
                            Outp = Inp * 62.306447989 '34
                        Case 8
                            Outp = Inp * 87.921321052 '35
                        Case 9
                            Outp = Inp * 22430.321276173 '36
                        Case 10
                            Outp = Inp * 6230.644798937 '37
                        Case 11
                            Outp = Inp * 5360.975448416 '38
                        Case 12
                            Outp = Inp * 14.891598468 '39
                    End Select
                Case 3
                    Select Case j
                        Case 0
                            Outp = Inp * 577789.316542998 '40
                        Case 1
                            ' Outp is a Single, which holds only about seven significant digits.
                            ' An input of 3 gives 20800415.39556, which is stored as 20800416, so
                            ' the longer factors are not kept to their full precision in the
                            ' result.
                            Outp = Inp * 6933471.79852 '41
                        Case 2
                            Outp = Inp * 160.497032373 '42
                        Case 3
                            Outp = Inp * 1 '43
                        Case 4
                            ' Rows 3 and 4 differ only by a power of ten. This entry is 1000, and
                            ' its mirror at row 4 column 3 is 0.001.
                            Outp = Inp * 1000 '44
                        Case 5
                            Outp = Inp * 1000000 '45
                        Case 6
                            Outp = Inp * 100000000 '46
                        Case 7
                            Outp = Inp * 10000 '47
                        Case 8
                            Outp = Inp * 14111.111111111 '48
                        Case 9
                            ' 3600000 equals the 1000 at row 3 column 4 times the 3600 at row 4
                            ' column 9. A direct factor should equal the product of the two
                            ' factors through any middle unit, and this entry is one such check.
                            Outp = Inp * 3600000 '49
                        Case 10
                            Outp = Inp * 1000000 '50
                        Case 11
                            Outp = Inp * 860420.650095602 '51
                        Case 12
                            Outp = Inp * 2390.057361377 '52
                    End Select
                Case 4
                    Select Case j
                        Case 0
                            Outp = Inp * 577.789316543 '53
                        Case 1
                            Outp = Inp * 6933.471798516 '54
                        Case 2
                            Outp = Inp * 0.160497032 '55
                        Case 3
                            Outp = Inp * 0.001 '56
                        Case 4
                            Outp = Inp * 1 '57
                        Case 5
                            Outp = Inp * 1000 '58
                        Case 6
                            Outp = Inp * 100000 '59
                        Case 7
                            Outp = Inp * 10 '60
                        Case 8
                            Outp = Inp * 14.111111111 '61
                        Case 9
                            Outp = Inp * 3600 '62
                        Case 10
                            Outp = Inp * 1000 '63
                        Case 11
                            Outp = Inp * 860.420650096 '64
                        Case 12
                            Outp = Inp * 2.390057361 '65
                    End Select
                ' Row 5 and row 10 hold the same factors, and in every row column 5 equals column
                ' 10. Both pairs must be edited together to stay consistent.
                Case 5
                    Select Case j
                        Case 0
                            Outp = Inp * 0.577789317 '66
                        Case 1
                            Outp = Inp * 6.933471799 '67
                        Case 2
                            Outp = Inp * 0.000160497032 '68
                        Case 3
                            ' 0.000001 pairs with the 1000000 at row 3 column 5, so converting
                            ' 2000000 here and back returns 2000000.
                            Outp = Inp * 0.000001 '69
                        Case 4
                            Outp = Inp * 0.001
                        Case 5
                            Outp = Inp * 1
                        Case 6
                            Outp = Inp * 100
                        Case 7
                            Outp = Inp * 0.01
                        Case 8
                            Outp = Inp * 0.0141111111
                        Case 9
                            Outp = Inp * (3.6)
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 0.86042065
                        Case 12
                            Outp = Inp * 0.00239005736
                    End Select
                ' Row 6 is row 5 divided by 100 in every column, because row 6 column 5 is 0.01.
                ' For example, column 9 gives 3.6 / 100 = 0.036, and column 0 gives 0.577789317 /
                ' 100 = 0.00577789317.
                Case 6
                    Select Case j
                        Case 0
                            Outp = Inp * 0.00577789317 '70
                        Case 1
                            Outp = Inp * 0.069334718 '71
                        Case 2
                            Outp = Inp * 1.60497032373E-06 '72
                        Case 3
                            Outp = Inp * 0.00000001 '73
                        Case 4
                            Outp = Inp * 0.00001 '74
                        Case 5
                            Outp = Inp * 0.01 '75
                        Case 6
                            Outp = Inp * 1 '76
                        Case 7
                            Outp = Inp * 0.0001
                        Case 8
                            Outp = Inp * 0.000141111111 '77
                        Case 9
                            Outp = Inp * (0.036) '78
                        Case 10
                            Outp = Inp * 0.01 '79
                        Case 11
                            Outp = Inp * 0.0086042065 '80
                        Case 12
                            Outp = Inp * 0.0000239005736 '81
                    End Select
                ' Row 7 is row 5 times 100 in every column, matching the 100 at row 7 column 5.
                ' For example, column 9 gives 3.6 times 100 = 360, and column 12 gives
                ' 0.00239005736 times 100 = 0.239005736.
                Case 7
                    Select Case j
                        Case 0
                            Outp = Inp * 57.778931654 '82
                        Case 1
                            Outp = Inp * 693.347179852 '83
                        Case 2
                            Outp = Inp * 0.0160497032 '84
                        Case 3
                            Outp = Inp * 0.0001
                        Case 4
                            Outp = Inp * 0.1
                        Case 5
                            Outp = Inp * 100
                        Case 6
                            Outp = Inp * 10000
                        Case 7
                            Outp = Inp * 1
                        Case 8
                            Outp = Inp * 1.411111111 '85
                        Case 9
                            Outp = Inp * 360 '86
                        Case 10
                            Outp = Inp * 100 '87
                        Case 11
                            Outp = Inp * 86.04206501 '88
                        Case 12
                            Outp = Inp * 0.239005736 '89
                    End Select
                Case 8
                    Select Case j
                        Case 0
                            ' 40.945699598 is about 1/0.0244225892, the row 0 column 8 factor.
                            ' Converting 1 from unit 0 to unit 8 and back returns about 1.
                            Outp = Inp * 40.945699598 '90
                        Case 1
                            Outp = Inp * 491.34839517 '91
                        Case 2
                            Outp = Inp * 0.0113738054 '92
                        Case 3
                            Outp = Inp * 7.08661417E-05 '93
                        Case 4
                            Outp = Inp * 0.0708661417 '94
                        Case 5
                            Outp = Inp * 70.866141732 '95
                        Case 6
                            Outp = Inp * 7086.614173228 '96
                        Case 7
                            Outp = Inp * 0.708661417 '97
                        Case 8
                            Outp = Inp * (1) '98
                        Case 9
                            Outp = Inp * 255.118110236 '99
                        Case 10
                            Outp = Inp * 70.866141732 '100
                        Case 11
                            Outp = Inp * 60.974691739 '101
                        Case 12
                            Outp = Inp * 0.169374144 '102
                    End Select
                ' Each factor in row 9 is the row 3 factor for the same column divided by 3600000,
                ' the row 3 column 9 entry. For example, column 4 gives 1000 / 3600000 =
                ' 0.000277777778, and column 0 gives 577789.316542998 / 3600000 = 0.160497032.
                Case 9
                    Select Case j
                        Case 0
                            Outp = Inp * 0.160497032 '103
                        Case 1
                            Outp = Inp * 1.925964388 '104
                        Case 2
                            Outp = Inp * 4.4582509E-05 '105
                        Case 3
                            Outp = Inp * 2.77777777778E-07 '106
                        Case 4
                            Outp = Inp * 0.000277777778 '107
                        Case 5
                            Outp = Inp * 0.277777778 '108
                        Case 6
                            Outp = Inp * 27.777777778 '109
                        Case 7
                            Outp = Inp * 0.00277777778 '110
                        Case 8
                            Outp = Inp * 0.00391975309 '111
                        Case 9
                            ' This evaluates to exactly 1, the diagonal entry.
                            Outp = Inp * (1 / (1710000000.0 / 1710000000.0)) '112
                        Case 10
                            Outp = Inp * 0.277777778 '113
                        Case 11
                            Outp = Inp * 0.239005736 '114
                        Case 12
                            Outp = Inp * 0.000663904823 '115
                    End Select
                Case 10
                    Select Case j
                        Case 0
                            Outp = Inp * 0.577789317 '116
                        Case 1
                            Outp = Inp * 6.933471799 '117
                        Case 2
                            Outp = Inp * 0.000160497032 '118
                        Case 3
                            Outp = Inp * 0.000001 '119
                        Case 4
                            Outp = Inp * 0.001
                        Case 5
                            Outp = Inp * 1
                        Case 6
                            Outp = Inp * 100
                        Case 7
                            Outp = Inp * 0.01
                        Case 8
                            Outp = Inp * 0.0141111111
                        Case 9
                            Outp = Inp * (3.6)
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 0.86042065
                        Case 12
                            Outp = Inp * 0.00239005736
                    End Select
                ' Row 11 is row 9 times 4.184 in every column, the factor at row 11 column 9. For
                ' example, column 1 gives 1.925964388 times 4.184 = 8.058235, and column 11 gives
                ' 0.239005736 times 4.184, which is about 1.
                Case 11
                    Select Case j
                        Case 0
                            Outp = Inp * 0.671519583 '120
                        Case 1
                            Outp = Inp * 8.058235001 '121
                        Case 2
                            Outp = Inp * 0.000186533218 '122
                        Case 3
                            Outp = Inp * 1.16222222222E-06 '123
                        Case 4
                            Outp = Inp * 0.00116222222 '124
                        Case 5
                            ' Both operands are Integer literals, and / always returns a Double
                            ' here, giving 1.162222222.
                            Outp = Inp * (1162222222 / 1000000000) '125
                        Case 6
                            ' 116222222222 is too large for Integer, so it is a Long literal. The
                            ' quotient is the Double 116.222222222.
                            Outp = Inp * (116222222222 / 1000000000) '126
                        Case 7
                            Outp = Inp * 0.0116222222 '127
                        Case 8
                            Outp = Inp * 0.0164002469 '128
                        Case 9
                            ' Converting 10 gives 41.84. The reverse entry at row 9 column 11 is
                            ' 0.239005736, which is about 1/4.184.
                            Outp = Inp * 4.184 '129
                        Case 10
                            Outp = Inp * (1.162222222) '130
                        Case 11
                            Outp = Inp * (1) '131
                        Case 12
                            Outp = Inp * 0.00277777778 '132
                    End Select
                ' Row 12 is row 11 times 360 in every column, matching the 360 at row 12 column
                ' 11. For example, column 9 gives 4.184 times 360 = 1506.24, and column 0 gives
                ' 0.671519583 times 360 = 241.747.
                Case 12
                    Select Case j
                        Case 0
                            Outp = Inp * 241.747050042 '133
                        Case 1
                            Outp = Inp * 2900.964600499 '134
                        Case 2
                            Outp = Inp * 0.0671519583 '135
                        Case 3
                            ' 0.0004184 is about 1/2390.057361377, the factor at row 3 column 12,
                            ' so a value sent from unit 12 to unit 3 and back comes out close to
                            ' where it started.
                            Outp = Inp * 0.0004184 '136
                        Case 4
                            Outp = Inp * 0.4184 '137
                        Case 5
                            Outp = Inp * 418.4 '138
                        Case 6
                            ' This is 41840.
                            Outp = Inp * (41.84 * 1000) '139
                        Case 7
                            Outp = Inp * (4.184) '140
                        Case 8
                            Outp = Inp * (5.904088889) '141
                        Case 9
                            Outp = Inp * (1506.24) '142
                        Case 10
                            Outp = Inp * (418.4) '143
                        Case 11
                            ' This is 360.
                            Outp = Inp * (100 * 3.6) '144
                        Case 12
                            ' As on every diagonal, the value returns unchanged apart from the
                            ' narrowing to Single. An input of 0.123456789 comes back as about
                            ' 0.1234568.
                            Outp = Inp * 1
                    End Select
            End Select
            ' The Single is converted to text, so the result shows at most about seven significant
            ' digits.
            OutputthTxt.Text = Outp
        End If
    End Sub

End Class

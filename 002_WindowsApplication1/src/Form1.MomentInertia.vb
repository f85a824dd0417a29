Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the typed value from the unit at InputmiLis index i to the unit at OutputmiLis
    ''' index j by multiplying by one factor from a 13 by 13 table of nested Select Case blocks. An
    ''' index means the same unit in both lists, which is why every diagonal factor is 1. Both lists
    ''' must keep the same item order, and a new unit needs both a new row and a new column.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' The labels are set before validation, so they show the chosen units even when the input
        ' is rejected.
        InputmiLb.Text = InputmiLis.SelectedItem
        ' Nothing in this method reads these two labels again; they only echo the chosen units and
        ' take no part in the arithmetic.
        OutputmiLb.Text = OutputmiLis.SelectedItem
        ' The result depends only on the selected position, not on the item text, so list captions
        ' can change as long as their order does not.
        i = InputmiLis.SelectedIndex
        ' i and j are not declared in this method, so they, like Inp and Outp, keep their values
        ' between clicks and are also written by Button20_Click and Button22_Click.
        j = OutputmiLis.SelectedIndex
        ' Blanking OutputmiTxt when either list has no selection keeps an earlier result from
        ' standing beside the unit labels that were just updated.
        If i = -1 Or j = -1 Then
            OutputmiTxt.Text = ""
            Exit Sub
        End If
        ' The text is stored as typed, with no trimming or parsing here, so IsNumeric below is the
        ' only gate before the multiplication.
        Inp = InputmiTxt.Text
        ' This check must run before any arithmetic. Every Case multiplies the String Inp, which
        ' is converted to a number implicitly and would throw on text such as "abc".
        If IsNumeric(Inp) = False Then
            ' Style 0 is OK only. Exiting here leaves the output box and Outp untouched.
            MsgBox("Input value is not a number", 0)
            Exit Sub
        End If

        ' An index above 12 matches no Case. Outp is then left unchanged, so the box shows the
        ' previous result, or 0 before the first conversion.
        Select Case i
            ' Row i holds the factors out of unit i. Each factor is the reciprocal of its mirror
            ' entry: row 0 column 1 is 144 and row 1 column 0 is 0.00694444444 (1/144). When
            ' editing one entry, change its mirror too.
            Case 0
                ' Round trip example: 3 in unit 0 to unit 1 gives 3 × 144 = 432, and 432 back
                ' through row 1 column 0 gives 432 × 0.00694444444 ≈ 3.0, so the two entries undo
                ' each other.
                Select Case j
                    Case 0
                        ' Same unit, so the text is converted straight to Single without scaling.
                        Outp = Inp
                    Case 1
                        Outp = Inp * 144
                    Case 2
                        ' Columns 2 to 6 in this row repeat the decimal steps of row 2. Column 3
                        ' is 0.0421401101 × 10000 = 421.401101, and columns 4, 5 and 6 follow by ×
                        ' 100, × 10 and × 100.
                        Outp = Inp * 0.0421401101
                    Case 3
                        Outp = Inp * 421.401100938
                    Case 4
                        Outp = Inp * 42140.110093805
                    Case 5
                        Outp = Inp * 421401.100938048
                    Case 6
                        ' 42140110.0938 is the largest factor in row 0, reached through the chain
                        ' 421.401100938 × 100 × 10 × 100.
                        Outp = Inp * 42140110.0938
                    Case 7
                        ' Factors chain through intermediate units. Row 0 to column 1 is 144 and
                        ' row 1 to column 7 is 16, so row 0 to column 7 is 144 * 16 = 2304.
                        Outp = Inp * 2304
                    Case 8
                        ' Columns 8 and 9 differ by row 8's factor to column 9: 4.475656825 ×
                        ' 0.00694444444 ≈ 0.03108095, the value in column 9.
                        Outp = Inp * 4.475656825
                    Case 9
                        Outp = Inp * 0.0310809502
                    Case 10
                        ' Column 11 is column 10 scaled by row 10's factor to column 11: 0.0005 ×
                        ' 0.892857143 ≈ 0.000446428571.
                        Outp = Inp * 0.0005
                    Case 11
                        Outp = Inp * 0.000446428571
                    Case 12
                        ' Column 12 is column 2 times row 2's factor to column 12: 0.0421401101 ×
                        ' 0.001 = 4.21401101E-05.
                        Outp = Inp * 4.21401101E-05
                End Select
            Case 1
                Select Case j
                    Case 0
                        ' Row 1 is row 0 divided by 144 entry by entry, for example 0.0421401101 /
                        ' 144 ≈ 0.000292639653 in column 2.
                        Outp = Inp * 0.00694444444
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 0.000292639653
                    Case 3
                        ' 2.926396534 is row 0 column 3 over 144: 421.401100938 / 144 ≈ 2.9263965.
                        Outp = Inp * 2.926396534
                    Case 4
                        Outp = Inp * 292.639653429
                    Case 5
                        Outp = Inp * 2926.396534292
                    Case 6
                        Outp = Inp * 292639.6534292
                    Case 7
                        ' 16 pairs with row 7 column 1, 0.0625, since 16 × 0.0625 = 1.
                        Outp = Inp * 16
                    Case 8
                        Outp = Inp * 0.0310809502
                    Case 9
                        ' Row 1 column 9 is 0.0310809502 / 144 ≈ 0.000215839932, the same 1/144
                        ' step that separates columns 8 and 9.
                        Outp = Inp * 0.000215839932
                    Case 10
                        Outp = Inp * 3.47222222222E-06
                    Case 11
                        Outp = Inp * 3.1001984127E-06
                    Case 12
                        Outp = Inp * 2.92639653429E-07
                End Select
            Case 2
                Select Case j
                    Case 0
                        ' Row 2 column 0 is the reciprocal of row 0 column 2: 1 / 0.0421401101 ≈
                        ' 23.730360404.
                        Outp = Inp * 23.730360404
                    Case 1
                        ' Column 1 follows from column 0 through row 0's 144: 23.730360404 × 144 ≈
                        ' 3417.171898.
                        Outp = Inp * 3417.171898209
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        ' Within a row the decimal steps agree with other rows. Row 2 gives 10000
                        ' for column 3 and 1000000 for column 4, and row 3 column 4 is 100, since
                        ' 10000 * 100 = 1000000.
                        Outp = Inp * 10000
                    Case 4
                        Outp = Inp * 1000000.0
                    Case 5
                        Outp = Inp * 10000000.0
                    Case 6
                        Outp = Inp * 1000000000.0
                    Case 7
                        ' 54674.75037135 is column 1 times 16, the factor from row 1 to column 7:
                        ' 3417.171898 × 16 ≈ 54674.75.
                        Outp = Inp * 54674.75037135
                    Case 8
                        Outp = Inp * 106.208949496
                    Case 9
                        ' 0.737562149 pairs with row 9 column 2, 1.355817948, and their product is
                        ' about 1.
                        Outp = Inp * 0.737562149
                    Case 10
                        ' Columns 10 and 11 are related by the 0.892857143 step: 0.0118651802 ×
                        ' 0.892857143 ≈ 0.0105939109.
                        Outp = Inp * 0.0118651802
                    Case 11
                        Outp = Inp * 0.0105939109
                    Case 12
                        ' 0.001 pairs with row 12 column 2, which is 1000.
                        Outp = Inp * 0.001
                End Select
            Case 3
                Select Case j
                    Case 0
                        ' Rows 3 to 6 are row 2 divided by 10000, 1000000, 10000000 and
                        ' 1000000000. Here 23.730360404 / 10000 ≈ 0.00237303604.
                        Outp = Inp * 0.00237303604
                    Case 1
                        Outp = Inp * 0.34171719
                    Case 2
                        Outp = Inp * 0.0001
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 100
                    Case 5
                        Outp = Inp * 1000
                    Case 6
                        Outp = Inp * 100000
                    Case 7
                        Outp = Inp * 5.467475037
                    Case 8
                        Outp = Inp * 0.0106208949
                    Case 9
                        Outp = Inp * 7.37562149E-05
                    Case 10
                        Outp = Inp * 1.18651802021E-06
                    Case 11
                        Outp = Inp * 1.05939108947E-06
                    Case 12
                        ' 1.0E-07 pairs with row 12 column 3, 10000000.0, so units 3 and 12 differ
                        ' by a factor of ten million.
                        Outp = Inp * 1.0E-07
                End Select
            Case 4
                Select Case j
                    Case 0
                        ' Each entry in this row is the row 3 entry divided by 100, matching row 3
                        ' column 4.
                        Outp = Inp * 2.37303604E-05
                    Case 1
                        Outp = Inp * 0.0034171719
                    Case 2
                        Outp = Inp * 1.0E-06
                    Case 3
                        Outp = Inp * 0.01
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 10
                    Case 6
                        Outp = Inp * 1000
                    Case 7
                        Outp = Inp * 0.0546747504
                    Case 8
                        Outp = Inp * 0.000106208949
                    Case 9
                        Outp = Inp * 7.37562149277E-07
                    Case 10
                        Outp = Inp * 1.18651802021E-08
                    Case 11
                        Outp = Inp * 1.05939108947E-08
                    Case 12
                        Outp = Inp * 1.0E-09
                End Select
            Case 5
                Select Case j
                    Case 0
                        ' This row is row 4 divided by 10, the factor from row 4 to column 5. For
                        ' example, 2.37303604E-05 / 10 ≈ 2.37303604042E-06.
                        Outp = Inp * 2.37303604042E-06
                    Case 1
                        Outp = Inp * 0.00034171719
                    Case 2
                        Outp = Inp * 1.0E-07
                    Case 3
                        Outp = Inp * 0.001
                    Case 4
                        Outp = Inp * 0.1
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 100
                    Case 7
                        Outp = Inp * 0.00546747504
                    Case 8
                        Outp = Inp * 1.06208949E-05
                    Case 9
                        Outp = Inp * 7.37562149277E-08
                    Case 10
                        Outp = Inp * 1.18651802021E-09
                    Case 11
                        Outp = Inp * 1.05939108947E-09
                    Case 12
                        Outp = Inp * 1.0E-10
                End Select
            Case 6
                Select Case j
                    Case 0
                        ' This row is row 5 divided by 100, for example 2.37303604042E-06 / 100 =
                        ' 2.37303604042E-08 in column 0.
                        Outp = Inp * 2.37303604042E-08
                    Case 1
                        Outp = Inp * 3.41717189821E-06
                    Case 2
                        Outp = Inp * 1.0E-09
                    Case 3
                        Outp = Inp * 1.0E-05
                    Case 4
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 0.01
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 5.46747504E-05
                    Case 8
                        Outp = Inp * 1.06208949496E-07
                    Case 9
                        Outp = Inp * 7.37562149277E-10
                    Case 10
                        Outp = Inp * 1.18651802021E-11
                    Case 11
                        Outp = Inp * 1.05939108947E-11
                    Case 12
                        ' 1.0E-12 is the smallest factor in the table, and it pairs with row 12
                        ' column 6, 1000000000000.0.
                        Outp = Inp * 1.0E-12
                End Select
            Case 7
                Select Case j
                    Case 0
                        ' Row 7 is row 1 divided by 16: 0.00694444444 / 16 ≈ 0.000434027778, and 1
                        ' / 16 = 0.0625.
                        Outp = Inp * 0.000434027778
                    Case 1
                        Outp = Inp * 0.0625
                    Case 2
                        Outp = Inp * 1.82899783E-05
                    Case 3
                        Outp = Inp * 0.182899783
                    Case 4
                        Outp = Inp * 18.289978339
                    Case 5
                        Outp = Inp * 182.899783393
                    Case 6
                        Outp = Inp * 18289.978339325
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        ' 0.00194255939 pairs with row 8 column 7, 514.784776903, and their
                        ' product is about 1.
                        Outp = Inp * 0.00194255939
                    Case 9
                        Outp = Inp * 1.34899957E-05
                    Case 10
                        Outp = Inp * 2.17013888889E-07
                    Case 11
                        Outp = Inp * 1.93762400794E-07
                    Case 12
                        Outp = Inp * 1.82899783393E-08
                End Select
            Case 8
                Select Case j
                    Case 0
                        ' Row 8 column 1 is column 0 times 144, as in row 0: 0.223430893 × 144 ≈
                        ' 32.174048.
                        Outp = Inp * 0.223430893
                    Case 1
                        Outp = Inp * 32.174048556
                    Case 2
                        ' Row 8 column 2 is the reciprocal of row 2 column 8: 1 / 106.208949496 ≈
                        ' 0.00941540242.
                        Outp = Inp * 0.00941540242
                    Case 3
                        Outp = Inp * 94.15402419
                    Case 4
                        Outp = Inp * 9415.402418968
                    Case 5
                        Outp = Inp * 94154.024189681
                    Case 6
                        Outp = Inp * 9415402.41897
                    Case 7
                        Outp = Inp * 514.784776903
                    Case 8
                        Outp = Inp * 1
                    Case 9
                        ' 0.00694444444 is 1/144, the mirror of row 9 column 8.
                        Outp = Inp * 0.00694444444
                    Case 10
                        Outp = Inp * 0.000111715446
                    Case 11
                        Outp = Inp * 9.97459343E-05
                    Case 12
                        Outp = Inp * 9.41540241897E-06
                End Select
            Case 9
                Select Case j
                    Case 0
                        ' Row 9 is row 8 multiplied by 144, so row 9 column 0 equals row 8 column
                        ' 1, 32.174048556.
                        Outp = Inp * 32.174048556
                    Case 1
                        ' 4633.062992126 is 32.174048556 × 144, keeping the 144 step between
                        ' columns 0 and 1.
                        Outp = Inp * 4633.062992126
                    Case 2
                        Outp = Inp * 1.355817948
                    Case 3
                        Outp = Inp * 13558.179483314
                    Case 4
                        Outp = Inp * 1355817.94833
                    Case 5
                        Outp = Inp * 13558179.4833
                    Case 6
                        Outp = Inp * 1355817948.33
                    Case 7
                        Outp = Inp * 74129.007874016
                    Case 8
                        Outp = Inp * 144
                    Case 9
                        Outp = Inp * 1
                    Case 10
                        Outp = Inp * 0.0160870243
                    Case 11
                        Outp = Inp * 0.0143634145
                    Case 12
                        Outp = Inp * 0.00135581795
                End Select
            Case 10
                Select Case j
                    Case 0
                        ' Row 10 starts from 2000, the reciprocal of row 0 column 10 (0.0005).
                        ' Column 1 is 2000 × 144 = 288000, and column 7 is 288000 × 16 = 4608000.
                        Outp = Inp * 2000
                    Case 1
                        Outp = Inp * 288000
                    Case 2
                        Outp = Inp * 84.280220188
                    Case 3
                        Outp = Inp * 842802.201876096
                    Case 4
                        Outp = Inp * 84280220.1876
                    Case 5
                        Outp = Inp * 842802201.876
                    Case 6
                        Outp = Inp * 84280220187.6
                    Case 7
                        Outp = Inp * 4608000
                    Case 8
                        ' 8951.313649411 is 2000 times row 0 column 8: 2000 × 4.475656825 ≈
                        ' 8951.31365.
                        Outp = Inp * 8951.313649411
                    Case 9
                        Outp = Inp * 62.161900343
                    Case 10
                        Outp = Inp * 1
                    Case 11
                        Outp = Inp * 0.892857143
                    Case 12
                        Outp = Inp * 0.0842802202
                End Select
            Case 11
                Select Case j
                    Case 0
                        ' Row 11 is row 10 times 1.12: 2000 × 1.12 = 2240 and 288000 × 1.12 =
                        ' 322560.
                        Outp = Inp * 2240
                    Case 1
                        Outp = Inp * 322560
                    Case 2
                        Outp = Inp * 94.39384661
                    Case 3
                        Outp = Inp * 943938.466101227
                    Case 4
                        Outp = Inp * 94393846.6101
                    Case 5
                        Outp = Inp * 943938466.101
                    Case 6
                        Outp = Inp * 94393846610.1
                    Case 7
                        ' 5160960 is 2240 × 144 × 16, following the same chain used for column 7
                        ' in row 10.
                        Outp = Inp * 5160960
                    Case 8
                        Outp = Inp * 10025.471287341
                    Case 9
                        Outp = Inp * 69.621328384
                    Case 10
                        ' 1.12 is the reciprocal of row 10 column 11, because 1 / 1.12 is about
                        ' 0.892857143.
                        Outp = Inp * 1.12
                    Case 11
                        Outp = Inp * 1
                    Case 12
                        Outp = Inp * 0.0943938466
                End Select
            Case 12
                Select Case j
                    Case 0
                        ' Row 12 is row 2 multiplied by 1000, matching row 12 column 2:
                        ' 23.730360404 × 1000 = 23730.360404.
                        Outp = Inp * 23730.360404232
                    Case 1
                        Outp = Inp * 3417171.89821
                    Case 2
                        Outp = Inp * 1000
                    Case 3
                        Outp = Inp * 10000000.0
                    Case 4
                        Outp = Inp * 1000000000.0
                    Case 5
                        Outp = Inp * 10000000000.0
                    Case 6
                        ' 1000000000000.0 is the largest factor in the table.
                        Outp = Inp * 1000000000000.0
                    Case 7
                        Outp = Inp * 54674750.3714
                    Case 8
                        ' 106208.949495926 is row 2 column 8 times 1000, the factor from unit 12
                        ' to unit 2.
                        Outp = Inp * 106208.949495926
                    Case 9
                        Outp = Inp * 737.562149277
                    Case 10
                        Outp = Inp * 11.865180202
                    Case 11
                        Outp = Inp * 10.593910895
                    Case 12
                        ' This diagonal Case multiplies by 1, while row 0's diagonal assigns Inp
                        ' directly. Both leave the input unchanged.
                        Outp = Inp * 1
                End Select
        End Select
        ' The implicit conversion formats the Single with the current culture. Very small or very
        ' large results, such as those from factors near 1.0E-12 or 1.0E+12, appear in E notation.
        OutputmiTxt.Text = Outp
    End Sub

End Class

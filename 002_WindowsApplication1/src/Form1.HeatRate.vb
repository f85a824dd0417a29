' Converts a number typed into InputhrTxt from the unit chosen in InputhrLis to the unit chosen in
' OutputhrLis, and writes the result to OutputhrTxt when Button17 is clicked. The two list indexes
' select one multiplier from a 13 by 13 table written out as nested Select Case blocks, so the
' list order must match the case numbers. The handler uses the form-level i, j, Inp and Outp as
' scratch values that it overwrites on each click. Only the click changes the result box; changing
' either list selection alone does not recompute anything.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gets its result in one step: the input value times a single constant chosen by the pair
    ''' (input index, output index). There is no intermediate base unit, so each of the 169 cells
    ''' carries its own factor. Reordering either list, or inserting an entry, silently changes
    ''' which factor applies unless every affected case is renumbered to match.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The labels are filled before the selection check. If a list has no selection,
        ' SelectedItem is Nothing and the matching label ends up empty, so the labels always
        ' mirror the current selection.
        InputhrLb.Text = InputhrLis.SelectedItem
        OutputhrLb.Text = OutputhrLis.SelectedItem
        ' With no item selected, SelectedIndex is -1; the result box is then emptied and nothing
        ' is converted.
        i = InputhrLis.SelectedIndex
        j = OutputhrLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputhrTxt.Text = ""
            Exit Sub
        End If
        ' Inp holds the raw text. Because Option Strict is Off, the multiplications below convert
        ' it to a number implicitly, which is why IsNumeric is checked first.
        Inp = InputhrTxt.Text
        ' On non-numeric text, only a message is shown and OutputhrTxt keeps its previous contents
        ' rather than being cleared.
        If IsNumeric((Inp)) = False Then
            MessageBox.Show("Input value is not a number")
        Else

            ' The outer case is the input unit (the row) and the inner case is the output unit
            ' (the column). Every diagonal cell (i = j) multiplies by 1 or copies Inp, so
            ' converting a unit to itself returns the input. In every row, columns 10, 11 and 12
            ' use the same factors as columns 3, 4 and 5.
            Select Case i
                ' Row 0 holds the smallest factors in the first three columns: columns 1 and 2
                ' divide by 60 and 3600. For example, i = 0, j = 1 with input 120 gives 120 *
                ' (1/60) = 2.
                Case 0
                    Select Case j
                        Case 0
                            Outp = Inp
                        Case 1
                            Outp = Inp * (60 ^ -1)
                        Case 2
                            ' Exponentiation binds tighter than multiplication, so this is Inp *
                            ' (1/3600) even without parentheses. An input of 7200 gives 2.
                            Outp = Inp * 3600 ^ -1
                        Case 3
                            Outp = Inp * 2.93071070172E-07
                        Case 4
                            Outp = Inp * 0.00029307107
                        Case 5
                            Outp = Inp * 0.29307107
                        Case 6
                            Outp = Inp * 0.252164401
                        Case 7
                            Outp = Inp * 0.00420274001
                        Case 8
                            Outp = Inp * 7.00456669E-05
                        Case 9
                            Outp = Inp * 0.0700456669
                        Case 10
                            Outp = Inp * 2.93071070172E-07
                        Case 11
                            Outp = Inp * 0.00029307107
                        Case 12
                            Outp = Inp * 0.29307107
                    End Select
                ' Each factor in row 1 is the row 0 factor times 60. For example, column 3 is
                ' 2.93071070172E-07 * 60 ≈ 1.75842642E-05. The first three columns are the reverse
                ' of row 0's: 60, 1 and 1/60.
                Case 1
                    Select Case j
                        Case 0
                            Outp = Inp * 60
                        Case 1
                            Outp = Inp * 1
                        Case 2
                            Outp = Inp * 60 ^ -1
                        Case 3
                            Outp = Inp * 1.75842642E-05
                        Case 4
                            Outp = Inp * 0.0175842642
                        Case 5
                            Outp = Inp * 17.58426421
                        Case 6
                            Outp = Inp * 15.129864043
                        Case 7
                            Outp = Inp * 0.252164401
                        Case 8
                            Outp = Inp * 0.00420274001
                        Case 9
                            Outp = Inp * 4.202740012
                        Case 10
                            Outp = Inp * 1.75842642E-05
                        Case 11
                            Outp = Inp * 0.0175842642
                        Case 12
                            Outp = Inp * 17.58426421
                    End Select
                ' Row 2 is row 1 times 60 again. For example, column 4 is 0.0175842642 * 60 ≈
                ' 1.055055853. Input 1 to column 0 gives 3600.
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
                            Outp = Inp * 1.055055853
                        Case 5
                            Outp = Inp * 1055.05585262
                        Case 6
                            Outp = Inp * 907.791842598
                        Case 7
                            Outp = Inp * 15.129864043
                        Case 8
                            Outp = Inp * 0.252164401
                        Case 9
                            Outp = Inp * 252.164400722
                        Case 10
                            Outp = Inp * 0.00105505585
                        Case 11
                            Outp = Inp * 1.055055853
                        Case 12
                            Outp = Inp * 1055.05585262
                    End Select
                ' Rows 3, 4 and 5 are decimal steps of one another: each factor in row 4 is the
                ' row 3 factor divided by 1000, and row 5 is row 3 divided by 10^6. For example,
                ' column 6 is 860420.65, then 860.42, then 0.86042.
                Case 3
                    Select Case j
                        Case 0
                            Outp = Inp * 3412141.63313
                        Case 1
                            Outp = Inp * 56869.027218799
                        Case 2
                            Outp = Inp * 947.817120313
                        Case 3
                            Outp = Inp * 1
                        Case 4
                            ' 10 ^ 3 is evaluated as a Double at run time and equals the literal
                            ' 1000 used in the matching cells of row 10.
                            Outp = Inp * 10 ^ 3
                        Case 5
                            Outp = Inp * 10 ^ 6
                        Case 6
                            Outp = Inp * 860420.650095602
                        Case 7
                            Outp = Inp * 14340.34416826
                        Case 8
                            Outp = Inp * 239.005736138
                        Case 9
                            Outp = Inp * 239005.736137667
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 10 ^ 3
                        Case 12
                            Outp = Inp * 10 ^ 6
                    End Select
                ' Column 11 copies Inp unchanged, matching the multiply-by-1 of column 4, because
                ' those two columns are interchangeable in every row.
                Case 4
                    Select Case j
                        Case 0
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
                            Outp = Inp * 10 ^ 3
                        Case 6
                            Outp = Inp * 860.420650096
                        Case 7
                            Outp = Inp * 14.340344168
                        Case 8
                            Outp = Inp * 0.239005736
                        Case 9
                            Outp = Inp * 239.005736138
                        Case 10
                            Outp = Inp * 0.001
                        Case 11
                            Outp = Inp
                        Case 12
                            Outp = Inp * 10 ^ 3
                    End Select
                Case 5
                    Select Case j
                        Case 0
                            Outp = Inp * 3.412141633
                        Case 1
                            Outp = Inp * 0.0568690272
                        Case 2
                            Outp = Inp * 0.00094781712
                        Case 3
                            Outp = Inp * 1.0E-06
                        Case 4
                            Outp = Inp * 0.001
                        Case 5
                            Outp = Inp * 1
                        Case 6
                            Outp = Inp * 0.86042065
                        Case 7
                            Outp = Inp * 0.0143403442
                        Case 8
                            Outp = Inp * 0.000239005736
                        Case 9
                            Outp = Inp * 0.239005736
                        Case 10
                            Outp = Inp * 1.0E-06
                        Case 11
                            Outp = Inp * 0.001
                        Case 12
                            Outp = Inp * 1
                    End Select
                ' Rows 6, 7 and 8 form a factor-of-60 chain: row 7 is row 6 times 60, and row 8 is
                ' row 7 times 60. Column 3 traces it as 1.16222222222E-06, then 6.97333333E-05,
                ' then 0.004184. Columns 6 to 8 in these rows are 1, 1/60 and 1/3600 of each other
                ' in the same way.
                Case 6
                    Select Case j
                        Case 0
                            Outp = Inp * 3.965666831
                        Case 1
                            Outp = Inp * 0.0660944472
                        Case 2
                            Outp = Inp * 0.00110157412
                        Case 3
                            Outp = Inp * 1.16222222222E-06
                        Case 4
                            Outp = Inp * 0.00116222222
                        Case 5
                            Outp = Inp * 1.162222222
                        Case 6
                            Outp = Inp * 1
                        Case 7
                            Outp = Inp * 0.0166666667
                        Case 8
                            Outp = Inp * 0.000277777778
                        Case 9
                            Outp = Inp * 0.277777778
                        Case 10
                            Outp = Inp * 1.16222222222E-06
                        Case 11
                            Outp = Inp * 0.00116222222
                        Case 12
                            Outp = Inp * 1.162222222

                    End Select
                Case 7
                    Select Case j
                        Case 0
                            Outp = Inp * 237.940009883
                        Case 1
                            Outp = Inp * 3.965666831
                        Case 2
                            Outp = Inp * 0.0660944472
                        Case 3
                            Outp = Inp * 6.97333333E-05
                        Case 4
                            Outp = Inp * 0.0697333333
                        Case 5
                            Outp = Inp * 69.733333333
                        Case 6
                            Outp = Inp * 60
                        Case 7
                            Outp = Inp * 1
                        Case 8
                            Outp = Inp * 0.0166666667
                        Case 9
                            Outp = Inp * 16.666666667
                        Case 10
                            Outp = Inp * 6.97333333E-05
                        Case 11
                            Outp = Inp * 0.0697333333
                        Case 12
                            Outp = Inp * 69.733333333
                    End Select
                ' Row 8's factors are round multiples of 4.184 in columns 3 to 5. Columns 6 to 9
                ' are 3600, 60, 1 and 1000, so input 2 with j = 6 gives 7200.
                Case 8
                    Select Case j
                        Case 0
                            ' This factor is computed as a product on each click rather than
                            ' stored as a literal. It evaluates to about 14276.40, which is 60
                            ' times row 7's column 0 value of 237.94.
                            Outp = Inp * (4.184 * 3412.141633)
                        Case 1
                            Outp = Inp * 237.940009883
                        Case 2
                            Outp = Inp * 3.965666831
                        Case 3
                            Outp = Inp * 0.004184
                        Case 4
                            Outp = Inp * 4.184
                        Case 5
                            Outp = Inp * 4184
                        Case 6
                            Outp = Inp * 3600
                        Case 7
                            Outp = Inp * 60
                        Case 8
                            Outp = Inp * 1
                        Case 9
                            Outp = Inp * 1000
                        Case 10
                            Outp = Inp * 0.004184
                        Case 11
                            Outp = Inp * 4.184
                        Case 12
                            Outp = Inp * 4184
                    End Select
                ' Row 9 is row 8 divided by 1000, cell by cell. For example, column 5 is 4184 /
                ' 1000 = 4.184, and column 6 is 3600 / 1000 = 3.6.
                Case 9
                    Select Case j
                        Case 0
                            ' The quotient is evaluated on each click and comes to about 14.276,
                            ' one thousandth of row 8's column 0 product.
                            Outp = Inp * (4.184 / 0.293071)
                        Case 1
                            Outp = Inp * 0.23794001
                        Case 2
                            Outp = Inp * 0.00396566683
                        Case 3
                            Outp = Inp * 4.184E-06
                        Case 4
                            Outp = Inp * 0.004184
                        Case 5
                            Outp = Inp * 4.184
                        Case 6
                            Outp = Inp * 3.6
                        Case 7
                            Outp = Inp * 0.06
                        Case 8
                            Outp = Inp * 0.001
                        Case 9
                            Outp = Inp
                        Case 10
                            Outp = Inp * 4.184E-06
                        Case 11
                            Outp = Inp * 0.004184
                        Case 12
                            Outp = Inp * 4.184
                    End Select
                ' Rows 10, 11 and 12 repeat rows 3, 4 and 5 factor for factor (10 ^ 3 and 10 ^ 6
                ' appear here as 1000 and 1000000). Input indexes 10 to 12 therefore convert
                ' exactly like 3 to 5, and any change to one of those rows has to be copied to its
                ' twin to keep them consistent.
                Case 10
                    Select Case j
                        Case 0
                            Outp = Inp * 3412141.63313
                        Case 1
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
                            Outp = Inp * 860420.650095602
                        Case 7
                            Outp = Inp * 14340.34416826
                        Case 8
                            Outp = Inp * 239.005736138
                        Case 9
                            Outp = Inp * 239005.736137667
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 1000
                        Case 12
                            Outp = Inp * 1000000
                    End Select
                Case 11
                    Select Case j
                        Case 0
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
                            Outp = Inp * 860.420650096
                        Case 7
                            Outp = Inp * 14.340344168
                        Case 8
                            Outp = Inp * 0.239005736
                        Case 9
                            Outp = Inp * 239.005736138
                        Case 10
                            Outp = Inp * 0.001
                        Case 11
                            Outp = Inp * 1
                        Case 12
                            Outp = Inp * 1000
                    End Select
                Case 12
                    Select Case j
                        Case 0
                            Outp = Inp * 3.412141633
                        Case 1
                            Outp = Inp * 0.0568690272
                        Case 2
                            Outp = Inp * 0.00094781712
                        Case 3
                            Outp = Inp * 1.0E-06
                        Case 4
                            Outp = Inp * 0.001
                        Case 5
                            Outp = Inp * 1
                        Case 6
                            Outp = Inp * 0.86042065
                        Case 7
                            Outp = Inp * 0.0143403442
                        Case 8
                            Outp = Inp * 0.000239005736
                        Case 9
                            Outp = Inp * 0.239005736
                        Case 10
                            Outp = Inp * 1.0E-06
                        Case 11
                            Outp = Inp * 0.001
                        Case 12
                            Outp = Inp
                    End Select
            End Select
            ' Outp is turned into text implicitly, using the current culture's number format, with
            ' no rounding. For example, input 1 with i = 2, j = 5 displays 1055.05585262.
            OutputhrTxt.Text = Outp
        End If
    End Sub

    Private Sub InputlLis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class

' Converts a number typed into a text box from one unit to another, with the two units picked in a
' pair of list boxes; one handler serves the viscosity lists and another the volume lists. Each
' handler shows the chosen items in labels, reads the two selected indices into i and j, and stops
' on a missing selection or non-numeric text. It then takes one multiplier from a nested Select
' Case table indexed by i and j, and writes Inp times that factor to its output box. Both handlers
' assign the form members i, j, Inp and Outp themselves before reading them. Each table has 1 on
' its diagonal, and mirrored entries such as (0, 1) and (1, 0) hold reciprocal factors.
Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the viscosity conversion as a seven by seven table of factors. The result is written
    ''' only when both lists have a selection and the input text is numeric.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' The labels are set before the selection check, so they still show the chosen items when
        ' the handler exits early. With nothing selected, SelectedItem is Nothing and the label is
        ' left blank.
        InputviskLb.Text = InputviskLis.SelectedItem
        OutputviskLb.Text = OutputviskLis.SelectedItem
        ' Only the selected positions are used to pick the factor, never the item text, so
        ' reordering the list items changes the meaning of every entry in the table.
        i = InputviskLis.SelectedIndex
        j = OutputviskLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputviskTxt.Text = ""
            Exit Sub
        End If
        ' With Option Strict Off, the text is converted implicitly when it is stored in Inp and
        ' again when it is multiplied below. The IsNumeric check that follows keeps that
        ' conversion from failing on text such as "abc".
        Inp = InputviskTxt.Text
        If Not IsNumeric(Inp) Then
            ' On non-numeric input the previous result stays in the output box, because the
            ' handler exits before reaching the assignment at the end.
            MsgBox("Input value is not a number", 0)
            Exit Sub
        End If

        ' Rows are the source index i and columns the target index j, so the order of items in
        ' both lists must match these Case numbers. When either list has no selection its index is
        ' -1, and the output box was emptied above.
        Select Case i
            Case 0
                Select Case j
                    Case 0
                        ' Same unit on both sides, so Inp is copied with no arithmetic at all.
                        Outp = Inp
                    Case 1
                        Outp = Inp * 0.000277777778
                    Case 2
                        ' Mirrored entries are inverses: this row's 0.04 and row 2, column 0's 25
                        ' multiply to 1. Converting 50 from index 0 to index 2 gives 50 × 0.04 =
                        ' 2, and 2 × 25 brings it back to 50.
                        Outp = Inp * 0.04
                    Case 3
                        Outp = Inp * 0.0000258064
                    Case 4
                        Outp = Inp * 0.09290304
                    Case 5
                        Outp = Inp * 0.258064
                    Case 6
                        Outp = Inp * 25.8064
                End Select
            Case 1
                Select Case j
                    Case 0
                        ' 3600 is the inverse of row 0, column 1's 0.000277777778. Converting 2
                        ' from index 1 to index 0 therefore gives 7200.
                        Outp = Inp * 3600
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 144
                    Case 3
                        Outp = Inp * 0.09290304
                    Case 4
                        Outp = Inp * 334.450944
                    Case 5
                        Outp = Inp * 929.0304
                    Case 6
                        Outp = Inp * 92903.04
                End Select
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 25
                    Case 1
                        Outp = Inp * 0.00694444444
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 0.00064516
                    Case 4
                        Outp = Inp * 2.322576
                    Case 5
                        Outp = Inp * 6.4516
                    Case 6
                        Outp = Inp * 645.16
                End Select
            Case 3
                Select Case j
                    Case 0
                        ' 38750.077500155 is the inverse of row 0, column 3's 0.0000258064,
                        ' because 38750.0775 × 0.0000258064 ≈ 1.
                        Outp = Inp * 38750.077500155
                    Case 1
                        Outp = Inp * 10.763910417
                    Case 2
                        Outp = Inp * 1550.003100006
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        ' Row 3 reaches columns 4, 5 and 6 by the factors 3600, 10000 and 1000000.
                        ' Rows 4, 5 and 6 hold the matching inverses, such as 0.000277777778,
                        ' 0.0001 and 0.000001 in column 3.
                        Outp = Inp * 3600
                    Case 5
                        Outp = Inp * 10000
                    Case 6
                        Outp = Inp * 1000000
                End Select
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 10.763910417
                    Case 1
                        Outp = Inp * 0.00298997512
                    Case 2
                        Outp = Inp * 0.430556417
                    Case 3
                        Outp = Inp * 0.000277777778
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 2.777777778
                    Case 6
                        Outp = Inp * 277.777777778
                End Select
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 3.87500775
                    Case 1
                        Outp = Inp * 0.00107639104
                    Case 2
                        Outp = Inp * 0.15500031
                    Case 3
                        Outp = Inp * 0.0001
                    Case 4
                        Outp = Inp * 0.36
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 100
                End Select
            Case 6
                Select Case j
                    Case 0
                        Outp = Inp * 0.0387500775
                    Case 1
                        Outp = Inp * 0.0000107639104
                    Case 2
                        Outp = Inp * 0.0015500031
                    Case 3
                        Outp = Inp * 0.000001
                    Case 4
                        Outp = Inp * 0.0036
                    Case 5
                        ' Example: 300 at index 6 converts to 300 × 0.01 = 3 at index 5, the
                        ' inverse of row 5, column 6's factor of 100.
                        Outp = Inp * 0.01
                    Case 6
                        Outp = Inp * 1
                End Select
        End Select
        ' Outp is converted to text implicitly under Option Strict Off, so the displayed digits
        ' follow the default string form of the product.
        OutputviskTxt.Text = Outp
    End Sub


    Private Sub InputvolLis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputvolLis.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Handles the volume conversion as a ten by ten table whose row comments name the source
    ''' units. The columns use the same order as the rows, which is why the diagonal entries are 1.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' As in the viscosity handler, the labels are filled before the selection check so they
        ' reflect the lists even when no conversion is done.
        InputvolLb.Text = InputvolLis.SelectedItem
        OutputvolLb.Text = OutputvolLis.SelectedItem
        i = InputvolLis.SelectedIndex
        j = OutputvolLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputvolTxt.Text = ""
            Exit Sub
        End If
        ' Inp is overwritten from this handler's own text box, so a value left over from the
        ' viscosity handler never reaches this table.
        Inp = InputvolTxt.Text
        If Not IsNumeric(Inp) Then
            MsgBox("Input value is not a number", 0)
            Exit Sub
        End If

        Select Case i
            Case 0 'Cubic foot
                Select Case j
                    Case 0
                        Outp = Inp
                    Case 1
                        ' Column 1 is row 1's unit, cubic inches, so 2 cubic feet converts to 2 ×
                        ' 1728 = 3456 cubic inches.
                        Outp = Inp * 1728
                    Case 2
                        Outp = Inp * 0.0283168466
                    Case 3
                        Outp = Inp * 28316.846592
                    Case 4
                        Outp = Inp * 28316846.592
                    Case 5
                        Outp = Inp * 28.316846592
                    Case 6
                        Outp = Inp * 7.480519481
                    Case 7
                        Outp = Inp * 6.228838441
                    Case 8
                        Outp = Inp * 0.178107607
                    Case 9
                        Outp = Inp * 0.037037037
                End Select
            Case 1 'Cubic inches
                Select Case j
                    Case 0
                        ' 0.000578703704 is 1 / 1728, the inverse of the cubic-foot-to-cubic-inch
                        ' factor above. 3456 cubic inches converts back to 2 cubic feet.
                        Outp = Inp * 0.000578703704
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 0.000016387064
                    Case 3
                        Outp = Inp * 16.387064
                    Case 4
                        Outp = Inp * 16387.064
                    Case 5
                        Outp = Inp * 0.016387064
                    Case 6
                        Outp = Inp * 0.00432900433
                    Case 7
                        Outp = Inp * 0.00360465188
                    Case 8
                        Outp = Inp * 0.000103071532
                    Case 9
                        Outp = Inp * 0.0000214334705
                End Select
            Case 2 'Cubic meter
                Select Case j
                    Case 0
                        Outp = Inp * 35.314666721
                    Case 1
                        Outp = Inp * 61023.744094732
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        ' Column 3 is row 3's unit, cubic centimeters, so one cubic meter becomes
                        ' 1000000 of them. Column 4, cubic millimeters, takes 1000000000.
                        Outp = Inp * 1000000
                    Case 4
                        Outp = Inp * 1000000000
                    Case 5
                        Outp = Inp * 1000
                    Case 6
                        Outp = Inp * 264.172052358
                    Case 7
                        Outp = Inp * 219.969353591
                    Case 8
                        Outp = Inp * 6.28981077
                    Case 9
                        Outp = Inp * 1.307950619
                End Select
            Case 3 'Cubic centimeter
                Select Case j
                    Case 0
                        Outp = Inp * 0.0000353146667
                    Case 1
                        Outp = Inp * 0.0610237441
                    Case 2
                        Outp = Inp * 0.000001
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 1000
                    Case 5
                        Outp = Inp * 0.001
                    Case 6
                        Outp = Inp * 0.000264172052
                    Case 7
                        Outp = Inp * 0.000219969354
                    Case 8
                        Outp = Inp * 0.00000628981077043
                    Case 9
                        Outp = Inp * 0.00000130795061931
                End Select
            Case 4 'Cubic millimeter
                Select Case j
                    Case 0
                        ' The factors in this row are small enough to be written in E notation.
                        ' For example, 1.0E-09 cubic meters per cubic millimeter is the inverse of
                        ' row 2, column 4.
                        Outp = Inp * 3.53146667215E-08
                    Case 1
                        Outp = Inp * 0.0000610237441
                    Case 2
                        Outp = Inp * 1.0E-09
                    Case 3
                        Outp = Inp * 0.001
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 0.000001
                    Case 6
                        Outp = Inp * 2.64172052358E-07
                    Case 7
                        Outp = Inp * 2.19969353591E-07
                    Case 8
                        Outp = Inp * 6.28981077043E-09
                    Case 9
                        Outp = Inp * 1.30795061931E-09
                End Select
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 0.0353146667
                    Case 1
                        Outp = Inp * 61.023744095
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1000
                    Case 4
                        Outp = Inp * 1000000
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.264172052
                    Case 7
                        Outp = Inp * 0.219969354
                    Case 8
                        Outp = Inp * 0.00628981077
                    Case 9
                        Outp = Inp * 0.00130795062
                End Select
            Case 6
                Select Case j
                    Case 0
                        Outp = Inp * 0.133680556
                    Case 1
                        ' Row 6 holds 231 cubic inches per unit, and row 1, column 6 holds the
                        ' inverse, 0.00432900433 ≈ 1 / 231.
                        Outp = Inp * 231
                    Case 2
                        Outp = Inp * 0.00378541178
                    Case 3
                        Outp = Inp * 3785.411784
                    Case 4
                        Outp = Inp * 3785411.784
                    Case 5
                        Outp = Inp * 3.785411784
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 0.832674583
                    Case 8
                        Outp = Inp * 0.0238095238
                    Case 9
                        Outp = Inp * 0.00495113169
                End Select
            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 0.160543576
                    Case 1
                        Outp = Inp * 277.4193
                    Case 2
                        Outp = Inp * 0.00454608782
                    Case 3
                        Outp = Inp * 4546.087823935
                    Case 4
                        Outp = Inp * 4546087.82394
                    Case 5
                        Outp = Inp * 4.546087824
                    Case 6
                        Outp = Inp * 1.200949351
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 0.0285940322
                    Case 9
                        Outp = Inp * 0.00594605838
                End Select
            Case 8
                Select Case j
                    Case 0
                        Outp = Inp * 5.614583333
                    Case 1
                        Outp = Inp * 9702
                    Case 2
                        Outp = Inp * 0.158987295
                    Case 3
                        Outp = Inp * 158987.294928
                    Case 4
                        Outp = Inp * 158987294.928
                    Case 5
                        Outp = Inp * 158.987294928
                    Case 6
                        Outp = Inp * 42
                    Case 7
                        Outp = Inp * 34.972332495
                    Case 8
                        Outp = Inp * 1
                    Case 9
                        Outp = Inp * 0.207947531
                End Select
            Case 9
                Select Case j
                    Case 0
                        ' Row 9 gives 27 cubic feet per unit and 46656 cubic inches per unit,
                        ' which agree because 27 × 1728 = 46656.
                        Outp = Inp * 27
                    Case 1
                        Outp = Inp * 46656
                    Case 2
                        Outp = Inp * 0.764554858
                    Case 3
                        Outp = Inp * 764554.857984001
                    Case 4
                        Outp = Inp * 764554857.984
                    Case 5
                        Outp = Inp * 764.554857984
                    Case 6
                        Outp = Inp * 201.974025974
                    Case 7
                        Outp = Inp * 168.178637896
                    Case 8
                        Outp = Inp * 4.80890538
                    Case 9
                        Outp = Inp * 1
                End Select
        End Select
        ' The output box is only updated after a successful parse, and it is emptied if either
        ' list has no selection.
        OutputvolTxt.Text = Outp
    End Sub


End Class

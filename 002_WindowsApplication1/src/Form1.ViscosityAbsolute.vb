' Converts a typed number from one unit to another using a fixed table of multipliers. When the
' button is clicked, the handler reads the selected positions in an input-unit list and an
' output-unit list. It checks that both lists have a selection and that the typed value is
' numeric. It then uses nested Select Case blocks, keyed by the two positions, to pick one factor
' from a twelve-by-twelve table and writes the product to the result box. The order of items in
' each list therefore decides which factor applies, so reordering or inserting list entries
' changes every result after that point.
Option Strict Off
Option Explicit On 
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every conversion is a single multiplication, Outp = Inp times the factor at row i (input
    ''' position) and column j (output position). No intermediate base unit is involved, so each of
    ''' the 144 pairs carries its own hard-coded factor, and changing one unit means editing its
    ''' whole row and its whole column.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' The chosen unit names are copied to the labels before any check, so the labels update
        ' even when the conversion is then abandoned. With nothing selected, SelectedItem is
        ' Nothing and the label text becomes empty.
        InputvisaLb.Text = InputvisaLis.SelectedItem
        OutputvisaLb.Text = OutputvisaLis.SelectedItem
        ' SelectedIndex is -1 when a list has no selection; the result box is then emptied and
        ' nothing is converted.
        i = InputvisaLis.SelectedIndex
        j = OutputvisaLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputvisaTxt.Text = ""
            Exit Sub
        End If
        ' Option Strict Off lets the text from the box take part in the multiplications below
        ' without an explicit conversion to a number.
        Inp = InputvisaTxt.Text
        ' An empty box also fails IsNumeric. On this path a message is shown and the previous
        ' result is left in the output box, unlike the no-selection case above, which clears it.
        If Not (IsNumeric(Inp)) Then
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If
        'Inlet Index cases
        Select Case i
            Case 0
                Select Case j
                    Case 0
                        Outp = Inp
                    Case 1
                        Outp = Inp * 3600
                    Case 2
                        Outp = Inp * 0.0310809502
                    Case 3
                        Outp = Inp * 0.0310809502
                    Case 4
                        Outp = Inp * 0.000215839932
                    Case 5
                        Outp = Inp * 1.488163944
                    Case 6
                        Outp = Inp * 1.488163944
                    Case 7
                        Outp = Inp * 14.881639436
                    Case 8
                        Outp = Inp * 14.881639436
                    Case 9
                        Outp = Inp * 5357.39019685
                    Case 10
                        Outp = Inp * 1.488163944
                    Case 11
                        Outp = Inp * 0.15175049
                End Select
            Case 1
                Select Case j
                    Case 0
                        Outp = Inp * 0.000277777778
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 0.00000863359726988
                    Case 3
                        Outp = Inp * 0.00000863359726988
                    Case 4
                        Outp = Inp * 0.0000000599555365964
                    Case 5
                        Outp = Inp * 0.000413378873
                    Case 6
                        Outp = Inp * 0.000413378873
                    Case 7
                        Outp = Inp * 0.00413378873
                    Case 8
                        Outp = Inp * 0.00413378873
                    Case 9
                        Outp = Inp * 1.488163944
                    Case 10
                        Outp = Inp * 0.000413378873
                    Case 11
                        Outp = Inp * 0.0000421529139
                End Select
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 32.174048556
                    Case 1
                        Outp = Inp * 115826.57480315
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.00694444444
                    Case 5
                        Outp = Inp * 47.88025898
                    Case 6
                        Outp = Inp * 47.88025898
                    Case 7
                        Outp = Inp * 478.802589803
                    Case 8
                        Outp = Inp * 478.802589803
                    Case 9
                        Outp = Inp * 172368.932329209
                    Case 10
                        Outp = Inp * 47.88025898
                    Case 11
                        Outp = Inp * 4.882427636
                End Select
            ' Row 3 repeats row 2 exactly, and in every row columns 2 and 3 hold the same factor,
            ' so those two list entries convert identically. An edit to one must be copied to the
            ' other to keep them matching.
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 32.174048556
                    Case 1
                        Outp = Inp * 115826.57480315
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.00694444444
                    Case 5
                        Outp = Inp * 47.88025898
                    Case 6
                        Outp = Inp * 47.88025898
                    Case 7
                        Outp = Inp * 478.802589803
                    Case 8
                        Outp = Inp * 478.802589803
                    Case 9
                        Outp = Inp * 172368.932329209
                    Case 10
                        Outp = Inp * 47.88025898
                    Case 11
                        Outp = Inp * 4.882427636
                End Select
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 4633.062992126
                    Case 1
                        Outp = Inp * 16679026.7717
                    Case 2
                        ' Row 2 column 4 holds 0.00694444444, about 1/144, the reciprocal of this
                        ' factor, so 1 entered at position 4 becomes 144 at position 2 and back
                        ' again to 1.
                        Outp = Inp * 144
                    Case 3
                        Outp = Inp * 144
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        ' Worked example: input position 4, output position 5 and a typed value of
                        ' 2 give 2 × 6894.757293168 = 13789.514586336.
                        Outp = Inp * 6894.757293168
                    Case 6
                        Outp = Inp * 6894.757293168
                    Case 7
                        Outp = Inp * 68947.572931684
                    Case 8
                        Outp = Inp * 68947.572931684
                    Case 9
                        Outp = Inp * 24821126.2554
                    Case 10
                        Outp = Inp * 6894.757293168
                    Case 11
                        Outp = Inp * 703.069579639
                End Select
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 0.671968975
                    Case 1
                        Outp = Inp * 2419.088310502
                    Case 2
                        Outp = Inp * 0.0208854342
                    Case 3
                        Outp = Inp * 0.0208854342
                    Case 4
                        Outp = Inp * 0.000145037738
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 10
                    Case 8
                        Outp = Inp * 10
                    Case 9
                        Outp = Inp * 3600
                    Case 10
                        Outp = Inp * 1
                    Case 11
                        Outp = Inp * 0.101971621
                End Select
            ' Rows 5, 6 and 10 are identical, and in every row columns 5, 6 and 10 share one
            ' factor, so these three entries behave as one unit for conversion purposes.
            Case 6
                Select Case j
                    Case 0
                        Outp = Inp * 0.671968975
                    Case 1
                        Outp = Inp * 2419.088310502
                    Case 2
                        Outp = Inp * 0.0208854342
                    Case 3
                        Outp = Inp * 0.0208854342
                    Case 4
                        Outp = Inp * 0.000145037738
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 10
                    Case 8
                        Outp = Inp * 10
                    Case 9
                        Outp = Inp * 3600
                    Case 10
                        Outp = Inp * 1
                    Case 11
                        Outp = Inp * 0.101971621
                End Select
            ' Rows 7 and 8 are identical, and each factor in them is the row 5 factor divided by
            ' 10. For example, column 1 is 241.90883105 here against 2419.088310502 in row 5, and
            ' column 9 is 360 against 3600.
            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 0.0671968975
                    Case 1
                        Outp = Inp * 241.90883105
                    Case 2
                        Outp = Inp * 0.00208854342
                    Case 3
                        Outp = Inp * 0.00208854342
                    Case 4
                        Outp = Inp * 0.0000145037738
                    Case 5
                        Outp = Inp * 0.1
                    Case 6
                        Outp = Inp * 0.1
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 1
                    Case 9
                        Outp = Inp * 360
                    Case 10
                        Outp = Inp * 0.1
                    Case 11
                        Outp = Inp * 0.0101971621
                End Select
            Case 8
                Select Case j
                    Case 0
                        Outp = Inp * 0.0671968975
                    Case 1
                        Outp = Inp * 241.90883105
                    Case 2
                        Outp = Inp * 0.00208854342
                    Case 3
                        Outp = Inp * 0.00208854342
                    Case 4
                        Outp = Inp * 0.0000145037738
                    Case 5
                        Outp = Inp * 0.1
                    Case 6
                        Outp = Inp * 0.1
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 1
                    Case 9
                        Outp = Inp * 360
                    Case 10
                        Outp = Inp * 0.1
                    Case 11
                        Outp = Inp * 0.0101971621
                End Select
            ' Each factor in this row is the reciprocal of the column 9 entry in the matching row.
            ' For example, row 4 column 9 is 24821126.2554 and this row's column 4 is
            ' 0.0000000402882604806, whose product is about 1.
            Case 9
                Select Case j
                    Case 0
                        Outp = Inp * 0.000186658049
                    Case 1
                        Outp = Inp * 0.671968975
                    Case 2
                        Outp = Inp * 0.00000580150950921
                    Case 3
                        Outp = Inp * 0.00000580150950921
                    Case 4
                        Outp = Inp * 0.0000000402882604806
                    Case 5
                        Outp = Inp * 0.000277777778
                    Case 6
                        Outp = Inp * 0.000277777778
                    Case 7
                        Outp = Inp * 0.00277777778
                    Case 8
                        Outp = Inp * 0.00277777778
                    Case 9
                        Outp = Inp * 1
                    Case 10
                        Outp = Inp * 0.000277777778
                    Case 11
                        Outp = Inp * 0.0000283254504
                End Select
            Case 10
                Select Case j
                    Case 0
                        Outp = Inp * 0.671968975
                    Case 1
                        Outp = Inp * 2419.088310502
                    Case 2
                        Outp = Inp * 0.0208854342
                    Case 3
                        Outp = Inp * 0.0208854342
                    Case 4
                        Outp = Inp * 0.000145037738
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 10
                    Case 8
                        Outp = Inp * 10
                    Case 9
                        Outp = Inp * 3600
                    Case 10
                        Outp = Inp * 1
                    Case 11
                        Outp = Inp * 0.101971621
                End Select
            ' Column 5 here is 9.80665, and the reverse factor at row 5 column 11 is 0.101971621,
            ' about 1/9.80665. Columns 7 and 8 are ten times column 5, matching the pattern of
            ' rows 7 and 8.
            Case 11
                Select Case j
                    Case 0
                        Outp = Inp * 6.58976455
                    Case 1
                        Outp = Inp * 23723.152380187
                    Case 2
                        Outp = Inp * 0.204816144
                    Case 3
                        Outp = Inp * 0.204816144
                    Case 4
                        Outp = Inp * 0.00142233433
                    Case 5
                        Outp = Inp * 9.80665
                    Case 6
                        Outp = Inp * 9.80665
                    Case 7
                        Outp = Inp * 98.0665
                    Case 8
                        Outp = Inp * 98.0665
                    Case 9
                        Outp = Inp * 35303.94
                    Case 10
                        Outp = Inp * 9.80665
                    Case 11
                        Outp = Inp * 1
                End Select
        End Select
        ' Option Strict Off turns the numeric product into text for the box. If either position is
        ' above 11, neither Select Case matches, Outp keeps whatever value it held before, and
        ' that value is what is shown.
        OutputvisaTxt.Text = Outp
    End Sub

    ''' <summary>
    ''' This has an empty body and no Handles clause. A handler written without Handles runs only
    ''' when attached with AddHandler, and nothing in this file does so.
    ''' </summary>
    Private Sub InputviskLis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class

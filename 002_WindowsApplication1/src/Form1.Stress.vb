Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click

        ' The labels take the chosen item names before any check, so they show the current choice
        ' even when the method exits early below. With nothing picked, SelectedItem is Nothing and
        ' the label is left empty.
        InputstLb.Text = InputstLis.SelectedItem()
        OutputstLb.Text = OutputstLis.SelectedItem()
        ' The source index picks the row and the target index picks the column. The order of items
        ' in each list must match the 0 to 10 indices used below. A new unit needs both a new row
        ' and a new column.
        i = InputstLis.SelectedIndex()
        j = OutputstLis.SelectedIndex()
        ' Or evaluates both comparisons, which costs nothing here. Clearing the result box on this
        ' path stops an old result from standing next to an incomplete choice of units.
        If i = -1 Or j = -1 Then
            OutputstTxt.Text = ""
            Exit Sub
        End If
        ' i, j, Inp and Outp are declared outside this method and are also written by
        ' Button25_Click, so each click overwrites whatever the previous conversion left there.
        Inp = InputstTxt.Text

        ' IsNumeric and the conversion both follow the current culture, so the separators that are accepted
        ' depend on the machine. An empty box fails IsNumeric and gets the warning. The labels
        ' above are already updated before this exit.
        If IsNumeric(Inp) = False Then
            ' Style 0 shows only an OK button. The result box is not cleared on this path, so the
            ' previous result stays visible next to the newly set labels.
            MsgBox("Input value is not a number", 0)
            Exit Sub
        End If


        'Converting

        'Pressure
        If i = 0 Then
            ' Every row repeats the same eleven-way choice of j. An index above 10 matches no
            ' branch, so Outp keeps the value from the earlier conversion and that value is
            ' displayed.
            If j = 0 Then
                ' Assigning the text gives the same result as multiplying by 1, which is the diagonal of
                ' the table.
                Outp = Inp
            ElseIf j = 1 Then
                ' 0.00694444444 is the cut-off reciprocal of the 144 at row 1, column 0, so a
                ' round trip drifts slightly: 288 converted here gives 1.99999999872 rather than
                ' 2.
                Outp = Inp * 0.00694444444

            ElseIf j = 2 Then
                Outp = Inp * 0.000047880259
            ElseIf j = 3 Then
                Outp = Inp * 0.047880259
            ElseIf j = 4 Then
                Outp = Inp * 47.88025898
            ElseIf j = 5 Then
                Outp = Inp * 47.88025898
            ElseIf j = 6 Then
                Outp = Inp * 0.0047880259
            ElseIf j = 7 Then
                Outp = Inp * 0.000047880259
            ElseIf j = 8 Then
                Outp = Inp * 4.882427636
            ElseIf j = 9 Then
                Outp = Inp * 0.000488242764
            ElseIf j = 10 Then
                ' Column 10 is ten times column 4 in every row. For example, 47.88025898 becomes
                ' 478.802589803 here, and 9.80665 becomes 98.0665 in row 8. Column 6 is column 4
                ' divided by 10000 in the same way.
                Outp = Inp * 478.802589803

            End If

        ElseIf i = 1 Then
            If j = 0 Then
                ' The # suffix makes each literal a Double. From column 2 onward, row 1 equals row
                ' 2 scaled by this row's column 2 factor, 0.00689475729; for example, 1000 times
                ' that gives 6.894757293 in column 3.
                Outp = Inp * 144#
            ElseIf j = 1 Then
                Outp = Inp * 1#
            ElseIf j = 2 Then
                Outp = Inp * 0.00689475729
            ElseIf j = 3 Then
                Outp = Inp * 6.894757293
            ElseIf j = 4 Then
                Outp = Inp * 6894.757293168
            ElseIf j = 5 Then
                Outp = Inp * 6894.757293168
            ElseIf j = 6 Then
                Outp = Inp * 0.689475729
            ElseIf j = 7 Then
                Outp = Inp * 0.00689475729
            ElseIf j = 8 Then
                Outp = Inp * 703.069579639
            ElseIf j = 9 Then
                Outp = Inp * 0.070306958
            ElseIf j = 10 Then
                Outp = Inp * 68947.572931684
            End If

        ElseIf i = 2 Then
            ' Row 2 and row 7 hold the same factors, and so do columns 2 and 7. A change to one
            ' must also be made to its twin.
            If j = 0 Then
                Outp = Inp * 20885.43423315
            ElseIf j = 1 Then
                Outp = Inp * 145.03773773
            ElseIf j = 2 Then
                Outp = Inp * 1#
            ElseIf j = 3 Then
                Outp = Inp * 1000#
            ElseIf j = 4 Then
                Outp = Inp * 1000000#
            ElseIf j = 5 Then
                Outp = Inp * 1000000#
            ElseIf j = 6 Then
                Outp = Inp * 100#
            ElseIf j = 7 Then
                Outp = Inp * 1#
            ElseIf j = 8 Then
                Outp = Inp * 101971.621297793
            ElseIf j = 9 Then
                Outp = Inp * 10.19716213
            ElseIf j = 10 Then
                ' Row 2 works as a hub for the table: nearly every factor(i, j) equals factor(i,
                ' 2) times factor(2, j) to the printed digits. A new or corrected unit can be
                ' checked against this row that way.
                Outp = Inp * 10000000#
            End If

        ElseIf i = 3 Then
            If j = 0 Then
                Outp = Inp * 20.885434233
            ElseIf j = 1 Then
                Outp = Inp * 0.145037738
            ElseIf j = 2 Then
                Outp = Inp * 0.001
            ElseIf j = 3 Then
                Outp = Inp * 1#
            ElseIf j = 4 Then
                Outp = Inp * 1000#
            ElseIf j = 5 Then
                Outp = Inp * 1000#
            ElseIf j = 6 Then
                Outp = Inp * 0.1
            ElseIf j = 7 Then
                Outp = Inp * 0.001
            ElseIf j = 8 Then
                Outp = Inp * 101.971621298
            ElseIf j = 9 Then
                Outp = Inp * 0.0101971621
            ElseIf j = 10 Then
                ' For example, input 2.5 with source 3 and target 10 gives 2.5 * 10000 = 25000.
                ' Going back through row 10, column 3 multiplies by 0.0001 and returns 2.5.
                Outp = Inp * 10000#

            End If

        ElseIf i = 4 Then
            ' Row 4 and row 5 are identical, and so are columns 4 and 5. A change to one must also
            ' be made to the other.
            If j = 0 Then
                Outp = Inp * 0.0208854342
            ElseIf j = 1 Then
                Outp = Inp * 0.000145037738
            ElseIf j = 2 Then
                Outp = Inp * 0.000001
            ElseIf j = 3 Then
                ' Row 4 is row 3 divided by 1000 column by column, for example 0.001 here against
                ' 1 at row 3, column 3, and 0.101971621 against 101.971621298 in column 8.
                Outp = Inp * 0.001
            ElseIf j = 4 Then
                Outp = Inp * 1#
            ElseIf j = 5 Then
                Outp = Inp * 1#
            ElseIf j = 6 Then
                Outp = Inp * 0.0001
            ElseIf j = 7 Then
                Outp = Inp * 0.000001
            ElseIf j = 8 Then
                Outp = Inp * 0.101971621
            ElseIf j = 9 Then
                Outp = Inp * 0.0000101971621
            ElseIf j = 10 Then
                Outp = Inp * 10#
            End If

        ElseIf i = 5 Then
            If j = 0 Then
                Outp = Inp * 0.0208854342
            ElseIf j = 1 Then
                Outp = Inp * 0.000145037738
            ElseIf j = 2 Then
                Outp = Inp * 0.000001
            ElseIf j = 3 Then
                Outp = Inp * 0.001
            ElseIf j = 4 Then
                Outp = Inp * 1#
            ElseIf j = 5 Then
                Outp = Inp * 1#
            ElseIf j = 6 Then
                Outp = Inp * 0.0001
            ElseIf j = 7 Then
                Outp = Inp * 0.000001
            ElseIf j = 8 Then
                Outp = Inp * 0.101971621
            ElseIf j = 9 Then
                Outp = Inp * 0.0000101971621
            ElseIf j = 10 Then
                Outp = Inp * 10#
            End If

        ElseIf i = 6 Then
            If j = 0 Then
                Outp = Inp * 208.854342332
            ElseIf j = 1 Then
                Outp = Inp * 1.450377377
            ElseIf j = 2 Then
                Outp = Inp * 0.01
            ElseIf j = 3 Then
                Outp = Inp * 10#
            ElseIf j = 4 Then
                Outp = Inp * 10000#
            ElseIf j = 5 Then
                Outp = Inp * 10000#
            ElseIf j = 6 Then
                Outp = Inp * 1#
            ElseIf j = 7 Then
                Outp = Inp * 0.01
            ElseIf j = 8 Then
                ' 1019.716212978 is row 2, column 8 divided by 100, which matches the factor of
                ' 0.01 at row 6, column 2.
                Outp = Inp * 1019.716212978
            ElseIf j = 9 Then
                Outp = Inp * 0.101971621
            ElseIf j = 10 Then
                Outp = Inp * 100000#
            End If

        ElseIf i = 7 Then
            If j = 0 Then
                Outp = Inp * 20885.43423315
            ElseIf j = 1 Then
                Outp = Inp * 145.03773773
            ElseIf j = 2 Then
                Outp = Inp * 1#
            ElseIf j = 3 Then
                Outp = Inp * 1000#
            ElseIf j = 4 Then
                Outp = Inp * 1000000#
            ElseIf j = 5 Then
                Outp = Inp * 1000000#
            ElseIf j = 6 Then
                Outp = Inp * 100#
            ElseIf j = 7 Then
                Outp = Inp * 1#
            ElseIf j = 8 Then
                Outp = Inp * 101971.621297793
            ElseIf j = 9 Then
                Outp = Inp * 10.19716213
            ElseIf j = 10 Then
                Outp = Inp * 10000000#
            End If

        ElseIf i = 8 Then
            If j = 0 Then
                Outp = Inp * 0.204816144
            ElseIf j = 1 Then
                Outp = Inp * 0.00142233433
            ElseIf j = 2 Then
                Outp = Inp * 0.00000980665
            ElseIf j = 3 Then
                Outp = Inp * 0.00980665
            ElseIf j = 4 Then
                Outp = Inp * 9.80665
            ElseIf j = 5 Then
                Outp = Inp * 9.80665
            ElseIf j = 6 Then
                Outp = Inp * 0.000980665
            ElseIf j = 7 Then
                Outp = Inp * 0.00000980665
            ElseIf j = 8 Then
                ' Row 8 is row 9 scaled by 0.0001: column 4 is 9.80665 here against 98066.5 there.
                ' Column 9 here is the reciprocal of the 10000 at row 9, column 8.
                Outp = Inp * 1#
            ElseIf j = 9 Then
                Outp = Inp * 0.0001
            ElseIf j = 10 Then
                ' Input 3 with source 8 and target 10 gives 3 * 98.0665 = 294.1995.
                Outp = Inp * 98.0665
            End If

        ElseIf i = 9 Then
            If j = 0 Then
                Outp = Inp * 2048.161436225
            ElseIf j = 1 Then
                Outp = Inp * 14.223343307
            ElseIf j = 2 Then
                Outp = Inp * 0.0980665
            ElseIf j = 3 Then
                Outp = Inp * 98.0665
            ElseIf j = 4 Then
                Outp = Inp * 98066.5
            ElseIf j = 5 Then
                Outp = Inp * 98066.5
            ElseIf j = 6 Then
                Outp = Inp * 9.80665
            ElseIf j = 7 Then
                Outp = Inp * 0.0980665
            ElseIf j = 8 Then
                Outp = Inp * 10000#
            ElseIf j = 9 Then
                Outp = Inp * 1#
            ElseIf j = 10 Then
                Outp = Inp * 980665#
            End If

        ElseIf i = 10 Then
            If j = 0 Then
                Outp = Inp * 0.00208854342
            ElseIf j = 1 Then
                Outp = Inp * 0.0000145037738
            ElseIf j = 2 Then
                Outp = Inp * 0.0000001
            ElseIf j = 3 Then
                Outp = Inp * 0.0001
            ElseIf j = 4 Then
                Outp = Inp * 0.1
            ElseIf j = 5 Then
                Outp = Inp * 0.1
            ElseIf j = 6 Then
                Outp = Inp * 0.00001
            ElseIf j = 7 Then
                Outp = Inp * 0.0000001
            ElseIf j = 8 Then
                Outp = Inp * 0.0101971621
            ElseIf j = 9 Then
                ' This factor is row 10, column 2 times row 2, column 9: 0.0000001 * 10.19716213
                ' gives 0.000001019716213, the same value to the digits the two share.
                Outp = Inp * 0.00000101971621298
            ElseIf j = 10 Then
                Outp = Inp * 1#
            End If

        End If

        'Display
        OutputstTxt.Text = Outp

    End Sub

End Class

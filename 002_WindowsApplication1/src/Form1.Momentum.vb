Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        ' The labels are updated before any check, so they change even when the conversion is
        ' later abandoned.
        InputmoLb.Text = InputmoLis.SelectedItem()


        OutputmoLb.Text = OutputmoLis.SelectedItem()


        ' Both lists must be in the order the table below uses. i is the source unit, j is the
        ' target, and each factor turns one source unit into target units. With no selection the
        ' index is -1, and the result box is emptied instead.
        i = InputmoLis.SelectedIndex
        j = OutputmoLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputmoTxt.Text = ""
            Exit Sub
        End If
        ' i, j, Inp and Outp are not declared here. They are the same variables the Button21_Click
        ' and Button22_Click handlers use, so a value left in Outp can come from either of them.
        Inp = InputmoTxt.Text
        ' An index above 5 in either list matches none of the If branches below. Outp then keeps
        ' its earlier value, and that value is still written to OutputmoTxt.
        If IsNumeric(Inp) = False Then
            ' This path skips the assignment to OutputmoTxt, so the box keeps whatever it showed
            ' before.
            MessageBox.Show("Input value is not a number")
        Else
            ' Mirrored pairs are reciprocals. For example, 4 to 5 is 100000 and 5 to 4 is 0.00001.
            If i = 0 Then
                If j = 0 Then
                    Outp = Inp
                ElseIf j = 1 Then
                    ' 0.000277777778 is 1/3600, the mirror of row 1 column 0.
                    Outp = Inp * 0.000277777778
                ElseIf j = 2 Then
                    Outp = Inp * 0.00333333333
                ElseIf j = 3 Then
                    ' Row 0 column 3 uses the same factor as row 1 column 4, and row 3 column 4 is
                    ' 1/3600, like row 0 column 1.
                    Outp = Inp * 0.138254954
                Elseif j = 4 Then
                    Outp = Inp * 0.000038404154
                elseif j = 5 then
                    Outp = Inp * 3.840415399
                End If
            ElseIf i = 1 Then
                If j = 0 Then
                    ' For example, 2 in unit 1 gives 2 × 3600 = 7200 in unit 0.
                    Outp = Inp * 3600
                ElseIf j = 1 Then
                    Outp = Inp * 1
                ElseIf j = 2 Then
                    ' Chaining works across rows: 1 to 2 and then 2 to 0 gives 12 × 300 = 3600,
                    ' which matches row 1 column 0.
                    Outp = Inp * 12
                ElseIf j = 3 Then
                    Outp = Inp * 497.717835754
                ElseIf j = 4 Then
                    Outp = Inp * 0.138254954
                Elseif j = 5 Then
                    Outp = Inp * 13825.4954376
                End If
            ElseIf i = 2 Then
                If j = 0 Then
                    Outp = Inp * 300
                ElseIf j = 1 Then
                    Outp = Inp * 0.0833333333
                ElseIf j = 2 Then
                    Outp = Inp * 1
                ElseIf j = 3 Then
                    Outp = Inp * 41.476486313
                ElseIf j = 4 Then
                    Outp = Inp * 0.0115212462
                Elseif j = 5 then
                    Outp = Inp * 1152.1246198
                End If
            ElseIf i = 3 Then
                If j = 0 Then
                    Outp = Inp * 7.233013851
                ElseIf j = 1 Then
                    Outp = Inp * 0.00200917051
                ElseIf j = 2 Then
                    Outp = Inp * 0.0241100462
                ElseIf j = 3 Then
                    Outp = Inp * 1
                ElseIf j = 4 Then
                    Outp = Inp * 0.000277777778
                Elseif j = 5 Then
                    Outp = Inp * 27.777777778
                End If
            ElseIf i = 4 Then
                If j = 0 Then
                    Outp = Inp * 26038.849864356
                ElseIf j = 1 Then
                    Outp = Inp * 7.233013851
                ElseIf j = 2 Then
                    Outp = Inp * 86.796166215
                ElseIf j = 3 Then
                    Outp = Inp * 3600
                ElseIf j = 4 Then
                    Outp = Inp * 1
                Elseif j = 5 Then
                    Outp = Inp * 100000
                End If
            ElseIf i = 5 Then
                If j = 0 Then
                    Outp = Inp * 0.260388499
                ElseIf j = 1 Then
                    Outp = Inp * 0.0000723301385
                ElseIf j = 2 Then
                    Outp = Inp * 0.000867961662
                ElseIf j = 3 Then
                    Outp = Inp * 0.036
                ElseIf j = 4 Then
                    Outp = Inp * 0.00001
                Elseif j = 5 Then
                    Outp = Inp * 1
                End If
            End If
            ' The number is turned into text using the current culture's number format.
            OutputmoTxt.Text = Outp
        End If

    End Sub


End Class

Option Strict Off
Option Explicit On 
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the typed value using source row i and target column j. Each factor turns a source
    ''' value into the target unit, so pairs such as (0, 1) and (1, 0) are reciprocals: 0.0833333333
    ''' and 12.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' The labels are set before validation, so they reflect the current selection even when
        ' one of the early exits below is taken.
        InputsuLb.Text = InputsuLis.SelectedItem
        OutputsuLb.Text = OutputsuLis.SelectedItem
        ' SelectedIndex is -1 when nothing is picked; the result box is then emptied and nothing
        ' is converted.
        i = InputsuLis.SelectedIndex
        j = OutputsuLis.SelectedIndex
        ' Unlike the non-numeric path below, this exit clears the result box, so an old result
        ' disappears when the button is pressed with either list empty.
        If i = -1 Or j = -1 Then
            OutputsuTxt.Text = ""
            Exit Sub
        End If
        ' The typed text goes into Inp unchanged. A blank box reaches the IsNumeric test below and
        ' gets the warning instead of a result.
        Inp = InputsuTxt.Text
        ' This check must stay before the arithmetic, because the implicit conversion throws
        ' InvalidCastException on a non-numeric string.
        If Not IsNumeric(Inp) Then
            ' The result box is not cleared on this path, so a result from an earlier click stays
            ' visible beside the newly chosen unit labels.
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If

        ' Both lists must hold the same units in the same order, since the diagonal factors are 1.
        ' Reordering either list changes which factor is used.
        Select Case i
            Case 0
                ' There is no Case Else at either level. An index of 10 or more matches nothing,
                ' so Outp keeps the value from the previous conversion and that value is shown.
                Select Case j
                    Case 0
                        ' When source and target match, the value is passed through and only
                        ' converted from String to Single.
                        Outp = Inp
                    Case 1
                        ' 0.0833333333 is a cut-off form of 1/12, so 12 converted with source 0
                        ' and target 1 gives 0.9999999996 before it is stored in Outp.
                        Outp = Inp * 0.0833333333
                    Case 2
                        ' Columns 2 to 9 of row 0 are row 2 scaled by 14.593902937, the factor
                        ' here. Row 2, column 0 holds its reciprocal, 0.0685217659.
                        Outp = Inp * 14.593902937
                    Case 3
                        Outp = Inp * 14593.902937206
                    Case 4
                        Outp = Inp * 14.593902937
                    Case 5
                        Outp = Inp * 14593.902937206
                    Case 6
                        Outp = Inp * 1.459390294
                    Case 7
                        Outp = Inp * 14593.902937206
                    Case 8
                        Outp = Inp * 1.488163944
                    Case 9
                        Outp = Inp * 14593.902937206
                End Select
            Case 1
                Select Case j
                    Case 0
                        ' For example, input 2 with source 1 and target 0 gives 2 * 12 = 24.
                        Outp = Inp * 12
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        ' From column 2 onward, row 1 is row 0 times 12: 14.593902937 * 12 gives
                        ' 175.126835244, which agrees with 175.126835246 up to the last digit.
                        Outp = Inp * 175.126835246
                    Case 3
                        ' In each row, column 3 is column 2 times 1000, here 175.126835246 * 1000,
                        ' and columns 5, 7 and 9 copy column 3.
                        Outp = Inp * 175126.835246476
                    Case 4
                        Outp = Inp * 175.126835246
                    Case 5
                        Outp = Inp * 175126.835246476
                    Case 6
                        Outp = Inp * 17.512683525
                    Case 7
                        Outp = Inp * 175126.835246476
                    Case 8
                        Outp = Inp * 17.857967323
                    Case 9
                        Outp = Inp * 175126.835246476
                End Select
            ' Rows 2 and 4 are identical, as are rows 3, 5, 7 and 9, and the same holds for those
            ' columns. A changed factor has to be repeated in its twin rows and columns to keep
            ' them consistent.
            Case 2
                Select Case j
                    Case 0
                        ' 0.0685217659 times 14.593902937 is 1.0000 to the digits shown, so source
                        ' 2 to target 0 undoes source 0 to target 2.
                        Outp = Inp * 0.0685217659
                    Case 1
                        Outp = Inp * 0.00571014715
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1000
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 1000
                    Case 6
                        ' Across every row, column 6 is column 2 times 0.1, and column 8 is column
                        ' 2 times 0.101971621. For example, row 8 has 9.80665 in column 2, and
                        ' 9.80665 * 0.101971621 gives 1.0000 to four places, the value in its
                        ' column 8.
                        Outp = Inp * 0.1
                    Case 7
                        Outp = Inp * 1000
                    Case 8
                        Outp = Inp * 0.101971621
                    Case 9
                        Outp = Inp * 1000
                End Select
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 0.0000685217659
                    Case 1
                        ' This factor is row 3, column 2 times row 2, column 1: 0.001 *
                        ' 0.00571014715 = 0.00000571014715, with further digits appended.
                        Outp = Inp * 0.00000571014715473
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        ' Row 3 is row 2 divided by 1000 in every column. That is why columns 3,
                        ' 5, 7 and 9 hold 1 here and 0.001 sits in columns 2 and 4.
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.0001
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 0.000101971621
                    Case 9
                        Outp = Inp * 1
                End Select
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 0.0685217659
                    Case 1
                        Outp = Inp * 0.00571014715
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1000
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 1000
                    Case 6
                        Outp = Inp * 0.1
                    Case 7
                        Outp = Inp * 1000
                    Case 8
                        Outp = Inp * 0.101971621
                    Case 9
                        Outp = Inp * 1000
                End Select
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 0.0000685217659
                    Case 1
                        Outp = Inp * 0.00000571014715473
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.0001
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 0.000101971621
                    Case 9
                        Outp = Inp * 1
                End Select
            Case 6
                Select Case j
                    Case 0
                        ' Row 6 is row 2 times 10, the reciprocal of the 0.1 in row 2, column 6.
                        ' For example, input 0.5 with target 3 gives 0.5 * 10000 = 5000.
                        Outp = Inp * 0.685217659
                    Case 1
                        Outp = Inp * 0.0571014715
                    Case 2
                        Outp = Inp * 10
                    Case 3
                        Outp = Inp * 10000
                    Case 4
                        Outp = Inp * 10
                    Case 5
                        Outp = Inp * 10000
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 10000
                    Case 8
                        Outp = Inp * 1.019716213
                    Case 9
                        Outp = Inp * 10000
                End Select
            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 0.0000685217659
                    Case 1
                        Outp = Inp * 0.00000571014715473
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.0001
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 0.000101971621
                    Case 9
                        Outp = Inp * 1
                End Select
            Case 8
                Select Case j
                    Case 0
                        ' 0.671968975 equals 9.80665 * 0.0685217659, the column 2 factor of this
                        ' row times row 2, column 0, so this row stays consistent with row 2.
                        Outp = Inp * 0.671968975
                    Case 1
                        Outp = Inp * 0.0559974146
                    Case 2
                        Outp = Inp * 9.80665
                    Case 3
                        ' For example, input 2 with source 8 and target 3 gives 2 * 9806.65 =
                        ' 19613.3.
                        Outp = Inp * 9806.65
                    Case 4
                        Outp = Inp * 9.80665
                    Case 5
                        Outp = Inp * 9806.65
                    Case 6
                        Outp = Inp * 0.980665
                    Case 7
                        Outp = Inp * 9806.65
                    Case 8
                        ' Input 4 with source 8 and target 8 returns 4 * 1 = 4. Every diagonal
                        ' factor is 1, and Case 0 of row 0 skips the multiplication altogether.
                        Outp = Inp * 1
                    Case 9
                        Outp = Inp * 9806.65
                End Select
            Case 9
                Select Case j
                    Case 0
                        Outp = Inp * 0.0000685217659
                    Case 1
                        Outp = Inp * 0.00000571014715473
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.0001
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 0.000101971621
                    Case 9
                        Outp = Inp * 1
                End Select
        End Select
        ' The implicit Single-to-String conversion formats the result with the current culture.
        OutputsuTxt.Text = Outp

    End Sub
End Class

' Converts a number typed into a text box from the unit picked in one list box to the unit picked
' in another, and shows the result in a second text box. Each handler first copies the selected
' list entries into labels, then stops if either list has no selection or the input text is not
' numeric. The pair of selected indexes, held in i and j, picks one branch of a nested Select
' Case. In the first handler each pair is a single multiplier; in the second each pair is a
' scale-and-offset formula.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' The labels are updated before any check, so they follow the list choice even when the
        ' conversion below is skipped.
        InputtoLb.Text = InputtoLis.SelectedItem
        OutputtoLb.Text = OutputtoLis.SelectedItem
        ' SelectedIndex is -1 when nothing is selected; the result box is then emptied and
        ' nothing is converted.
        i = InputtoLis.SelectedIndex
        j = OutputtoLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputtoTxt.Text = ""
            Exit Sub
        End If
        ' IsNumeric accepts any text that converts to a number, so the arithmetic below can use
        ' Inp directly; on the failure path the previous result text is left unchanged.
        Inp = InputtoTxt.Text
        If Not IsNumeric(Inp) Then
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If
        ' The outer case is the source index and the inner case the target index, and each pair
        ' multiplies by one factor. Diagonal entries are 1, and swapping the indexes gives the
        ' reciprocal factor: i = 2, j = 3 uses 1000 while i = 3, j = 2 uses 0.001. For example,
        ' input 5 with i = 2, j = 3 gives 5000.
        Select Case i
            Case 0
                Select Case j
                    Case 0
                        Outp = Inp
                    Case 1
                        ' Example: input 10 with i = 0, j = 1 yields 120.
                        Outp = Inp * 12
                    Case 2
                        Outp = Inp * 0.00135581795
                    Case 3
                        Outp = Inp * 1.355817948
                    Case 4
                        Outp = Inp * 135.581794833
                    Case 5
                        Outp = Inp * 1355.817948331
                    Case 6
                        Outp = Inp * 0.138254954
                    Case 7
                        Outp = Inp * 13558179.4833
                    Case Else
                        'do nothing
                End Select
            ' Every factor in this row is the matching factor of row 0 divided by 12, e.g.
            ' 1.355817948 / 12 = 0.112984829. A new target column needs both rows kept in that
            ' ratio.
            Case 1
                Select Case j
                    Case 0
                        Outp = Inp * 0.0833333333
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 0.000112984829
                    Case 3
                        Outp = Inp * 0.112984829
                    Case 4
                        Outp = Inp * 11.298482903
                    Case 5
                        Outp = Inp * 112.984829028
                    Case 6
                        Outp = Inp * 0.0115212462
                    Case 7
                        Outp = Inp * 1129848.29028
                    Case Else
                        'do nothing
                End Select
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 737.562149277
                    Case 1
                        Outp = Inp * 8850.745791327
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1000
                    Case 4
                        Outp = Inp * 100000
                    Case 5
                        Outp = Inp * 1000000
                    Case 6
                        Outp = Inp * 101.971621298
                    Case 7
                        Outp = Inp * 10000000000.0
                    Case Else
                        'do nothing
                End Select
            ' Rows 3, 4, 5 and 7 are row 2 divided by 1000, 100000, 1000000 and 10000000000
            ' respectively. For example, column 6 reads 101.971621298, 0.101971621, 0.00101971621,
            ' 0.000101971621 and 0.0000000101971621298. Any edit to one row has to be repeated in
            ' the others to keep them consistent.
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 0.737562149
                    Case 1
                        Outp = Inp * 8.850745791
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 100
                    Case 5
                        Outp = Inp * 1000
                    Case 6
                        Outp = Inp * 0.101971621
                    Case 7
                        Outp = Inp * 10000000
                    Case Else
                        'do nothing
                End Select
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 0.00737562149
                    Case 1
                        Outp = Inp * 0.0885074579
                    Case 2
                        Outp = Inp * 0.00001
                    Case 3
                        Outp = Inp * 0.01
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 10
                    Case 6
                        Outp = Inp * 0.00101971621
                    Case 7
                        Outp = Inp * 100000
                    Case Else
                        'do nothing
                End Select
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 0.000737562149
                    Case 1
                        Outp = Inp * 0.00885074579
                    Case 2
                        Outp = Inp * 0.000001
                    Case 3
                        Outp = Inp * 0.001
                    Case 4
                        Outp = Inp * 0.1
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.000101971621
                    Case 7
                        Outp = Inp * 10000
                    Case Else
                        'do nothing
                End Select
            ' This row is the only one whose factors are not a power-of-ten or twelfth scaling of
            ' another row. Its column 2 to 5 entries are 0.00980665 times 1, 1000, 100000 and
            ' 1000000.
            Case 6
                Select Case j
                    Case 0
                        Outp = Inp * 7.233013851
                    Case 1
                        Outp = Inp * 86.796166215
                    Case 2
                        Outp = Inp * 0.00980665
                    Case 3
                        Outp = Inp * 9.80665
                    Case 4
                        Outp = Inp * 980.665
                    Case 5
                        Outp = Inp * 9806.65
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 98066500
                    Case Else
                        'do nothing
                End Select
            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 0.0000000737562149277
                    Case 1
                        Outp = Inp * 0.000000885074579133
                    Case 2
                        Outp = Inp * 0.0000000001
                    Case 3
                        Outp = Inp * 0.0000001
                    Case 4
                        Outp = Inp * 0.00001
                    Case 5
                        Outp = Inp * 0.0001
                    Case 6
                        Outp = Inp * 0.0000000101971621298
                    Case 7
                        Outp = Inp * 1
                    Case Else
                        'do nothing
                End Select
            Case Else
                'do nothing
        End Select
        OutputtoTxt.Text = Outp
    End Sub

    Private Sub OutputtmpLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Follows the same flow as the handler above, with four entries per list. Because the
    ''' conversions add an offset as well as scaling, each pair has its own formula instead of a
    ''' single factor.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        InputtmpLb.Text = InputtmpLis.SelectedItem
        OutputtmpLb.Text = OutputtmpLis.SelectedItem
        i = InputtmpLis.SelectedIndex
        j = OutputtmpLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputtmpTxt.Text = ""
            Exit Sub
        End If
        Inp = InputtmpTxt.Text
        If Not IsNumeric(Inp) Then
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If

        ' Every formula has the form a * Inp + b, and pairs with swapped indexes undo each other.
        ' For example, i = 1, j = 0 turns 100 into 1.8 * 100 + 32 = 212, and i = 0, j = 1 turns
        ' 212 back into (212 - 32) / 1.8 = 100.
        Select Case i
            Case 0
                Select Case j
                    Case 0
                        Outp = Inp
                    Case 1
                        Outp = (Inp - 32) / 1.8
                    Case 2
                        Outp = Inp + 459.69
                    Case 3
                        ' Composes the i = 0, j = 1 formula with the i = 1, j = 3 formula: 32
                        ' first becomes 0, then 273.16.
                        Outp = 273.16 + (Inp - 32) / 1.8
                    Case Else
                        'do nothing
                End Select
            Case 1
                Select Case j
                    Case 0
                        Outp = 1.8 * Inp + 32
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = 1.8 * Inp + 491.69
                    Case 3
                        Outp = Inp + 273.16
                    Case Else
                        'do nothing
                End Select
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp - 459.69
                    Case 1
                        ' 491.69 is 459.69 + 32, so this matches going through index 0 first. For
                        ' example, 491.69 gives 32 by the i = 2, j = 0 formula and 0 here.
                        Outp = (Inp - 491.69) / 1.8
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = 273.16 + (Inp - 491.69) / 1.8
                    Case Else
                        'do nothing
                End Select
            Case 3
                Select Case j
                    Case 0
                        ' 459.688 equals 1.8 * 273.16 - 32, so this exactly inverts the i = 0, j =
                        ' 3 formula: input 273.16 gives 32.
                        Outp = Inp * 1.8 - 459.688
                    Case 1
                        Outp = Inp - 273.16
                    Case 2
                        Outp = 1.8 * Inp
                    Case 3
                        Outp = Inp * 1
                    Case Else
                        'do nothing
                End Select
            Case Else
                'do nothing
        End Select
        OutputtmpTxt.Text = Outp
    End Sub

End Class

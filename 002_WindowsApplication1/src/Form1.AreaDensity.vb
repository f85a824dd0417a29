' Converts a typed value between units of area and between units of density, each in its own
' button handler. Each handler copies the two selected list items into labels, reads the selected
' indices into i and j, and checks the input text with IsNumeric. It then picks a fixed multiplier
' from a nested Select Case, where the outer case is the input unit index and the inner case is
' the output unit index, and writes the result Outp to an output text box. i, j, Inp and Outp are
' not local to either handler, so both handlers share them and each click overwrites what the last
' one left. The remaining handlers have empty bodies.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empty body: entering this group box runs no code.
    ''' </summary>
    Private Sub GroupBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox7.Enter
    End Sub

    ''' <summary>
    ''' Empty: clicking this label does nothing.
    ''' </summary>
    Private Sub OutputenLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputenLb.Click
    End Sub

    Private Sub InputenLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputenLb.Click
    End Sub

    ''' <summary>
    ''' Empty: a text change here starts no conversion, and results appear only on a button click.
    ''' </summary>
    Private Sub InputenTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputenTxt.TextChanged
    End Sub

    ''' <summary>
    ''' Empty body, like the other group box handler.
    ''' </summary>
    Private Sub GroupBox8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox8.Enter
    End Sub

    ''' <summary>
    ''' Empty: editing this box triggers nothing.
    ''' </summary>
    Private Sub OutputenTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputenTxt.TextChanged
    End Sub

    ''' <summary>
    ''' Converts the number in AreainTxt from the unit chosen in InputArealis to the unit chosen in
    ''' OutputArealis and shows it in AreaoutTxt. The multiplier at row i, column j is how many
    ''' output units make one input unit, so converting 3 with i = 1 and j = 2 gives 3 * 144 = 432.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The labels are set before any check, so they show the chosen unit names even when the
        ' conversion is abandoned below.
        AreainLb.Text = InputArealis.SelectedItem
        AreaoutLb.Text = OutputArealis.SelectedItem
        ' SelectedIndex is -1 when no item is picked; the output box is then emptied and nothing
        ' is converted.
        i = InputArealis.SelectedIndex
        j = OutputArealis.SelectedIndex
        If i = -1 Or j = -1 Then
            AreaoutTxt.Text = ""
            Exit Sub
        End If
        Inp = AreainTxt.Text
        ' A non-numeric entry shows a message and leaves AreaoutTxt holding its previous result,
        ' because the exit comes before the final assignment.
        If (Not IsNumeric(Inp)) Then
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If
        ' Indices 0 to 9 of each list must line up with these cases, so reordering or adding list
        ' items would pick a different factor.
        Select Case i

            Case 0
                Select Case j
                    Case 0
                        ' The same-unit case copies the input unchanged instead of multiplying by
                        ' 1 as the other diagonal cases do.
                        Outp = Inp
                    Case 1
                        ' Factor 9 means one unit at index 0 equals nine at index 1, so entering 2
                        ' here shows 18.
                        Outp = Inp * 9 '**sq feet**
                    Case 2
                        Outp = Inp * 1296 '**sq inch**
                    Case 3
                        Outp = Inp * 0.83612736
                    Case 4
                        Outp = Inp * 8361.2736
                    Case 5
                        Outp = Inp * 836127.36
                    Case 6
                        Outp = Inp * 0.000206610724 '**Square Acre**
                    Case 7
                        Outp = Inp * 0.000083612736
                    Case 8
                        Outp = Inp * 0.000000322830592265
                    Case 9
                        Outp = Inp * 0.00000083612736
                End Select

                '**sq feet**

            Case 1
                Select Case j
                    Case 0
                        ' Reverse factors are rounded decimals, not exact reciprocals: converting
                        ' 1 from row 0 to column 1 and then back here gives 9 * 0.111111111 =
                        ' 0.999999999, so a round trip can drift in the last digits.
                        Outp = Inp * 0.111111111
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 144
                    Case 3
                        Outp = Inp * 0.09290304
                    Case 4
                        Outp = Inp * 929.0304
                    Case 5
                        Outp = Inp * 92903.04
                    Case 6
                        Outp = Inp * 0.0000229567471
                    Case 7
                        Outp = Inp * 0.000009290304
                    Case 8
                        Outp = Inp * 0.0000000358700658073
                    Case 9
                        Outp = Inp * 0.00000009290304
                End Select

                '*** sq inch***

            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 0.000771604938
                    Case 1
                        Outp = Inp * 0.00694444444
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 0.00064516
                    Case 4
                        Outp = Inp * 6.4516
                    Case 5
                        Outp = Inp * 645.16
                    Case 6
                        Outp = Inp * 0.000000159421854849
                    Case 7
                        Outp = Inp * 0.000000064516
                    Case 8
                        Outp = Inp * 0.000000000249097679217
                    Case 9
                        Outp = Inp * 0.00000000064516
                End Select

            Case 3

                Select Case j
                    Case 0
                        Outp = Inp * 1.195990046
                    Case 1
                        Outp = Inp * 10.763910417
                    Case 2
                        Outp = Inp * 1550.003100006
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        ' Factors between indices 3, 4, 5, 7 and 9 are powers of ten, such as
                        ' 10000 here and 0.0001 for column 7.
                        Outp = Inp * 10000
                    Case 5
                        Outp = Inp * 1000000
                    Case 6
                        Outp = Inp * 0.000247104369
                    Case 7
                        Outp = Inp * 0.0001
                    Case 8
                        Outp = Inp * 0.000000386102174991
                    Case 9
                        Outp = Inp * 0.000001
                End Select
                '***Sq cm ***
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 0.000119599005
                    Case 1
                        Outp = Inp * 0.00107639104
                    Case 2
                        Outp = Inp * 0.15500031
                    Case 3
                        Outp = Inp * 0.0001
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 100
                    Case 6
                        Outp = Inp * 0.0000000247104369225
                    Case 7
                        Outp = Inp * 0.00000001
                    Case 8
                        Outp = Inp * 0.0000000000386102174991
                    Case 9
                        Outp = Inp * 0.0000000001
                End Select

                '***Sq mm ***
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 0.0000011959900463
                    Case 1
                        Outp = Inp * 0.0000107639104
                    Case 2
                        Outp = Inp * 0.0015500031
                    Case 3
                        Outp = Inp * 0.000001
                    Case 4
                        Outp = Inp * 0.01
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.000000000247104369225
                    Case 7
                        Outp = Inp * 0.0000000001
                    Case 8
                        Outp = Inp * 0.000000000000386102174991
                    Case 9
                        Outp = Inp * 0.000000000001
                End Select
                '***Aacre ***
            Case 6
                Select Case j
                    Case 0
                        Outp = Inp * 4840.019826645
                    Case 1
                        Outp = Inp * 43560.178439801
                    Case 2
                        Outp = Inp * 6272665.69533
                    Case 3
                        Outp = Inp * 4046.873
                    Case 4
                        Outp = Inp * 40468730
                    Case 5
                        Outp = Inp * 4046873000
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 0.4046873
                    Case 8
                        Outp = Inp * 0.00156250647
                    Case 9
                        Outp = Inp * 0.004046873
                End Select
                '***Hector ***
            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 11959.900463011
                    Case 1
                        Outp = Inp * 107639.104167097
                    Case 2
                        Outp = Inp * 15500031.0001
                    Case 3
                        Outp = Inp * 10000
                    Case 4
                        Outp = Inp * 100000000
                    Case 5
                        Outp = Inp * 10000000000
                    Case 6
                        Outp = Inp * 2.471043692
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 0.00386102175
                    Case 9
                        Outp = Inp * 0.01
                End Select
                '*** sq Ml***
            Case 8
                Select Case j
                    Case 0
                        Outp = Inp * 3097599.86804
                    Case 1
                        Outp = Inp * 27878398.8124
                    Case 2
                        Outp = Inp * 4014489428.98
                    Case 3
                        Outp = Inp * 2589988
                    Case 4
                        Outp = Inp * 25899880000
                    Case 5
                        Outp = Inp * 2589988000000
                    Case 6
                        Outp = Inp * 639.997351041
                    Case 7
                        Outp = Inp * 258.9988
                    Case 8
                        Outp = Inp * 1
                    Case 9
                        Outp = Inp * 2.589988
                End Select
                '***Km sqr***'
            Case 9
                Select Case j
                    Case 0
                        Outp = Inp * 1195990.0463
                    Case 1
                        Outp = Inp * 10763910.4167
                    Case 2
                        Outp = Inp * 1550003100.01
                    Case 3
                        Outp = Inp * 1000000

                    Case 4
                        Outp = Inp * 10000000000
                    Case 5
                        Outp = Inp * 1000000000000
                    Case 6
                        Outp = Inp * 247.104369225
                    Case 7
                        Outp = Inp * 100
                    Case 8
                        Outp = Inp * 0.386102175
                    Case 9
                        Outp = Inp * 1
                End Select
        End Select
        ' Outp is assigned to the Text property directly, so its default string conversion decides
        ' how many digits appear.
        AreaoutTxt.Text = Outp
    End Sub
    ''' <summary>
    ''' Density counterpart of Button2_Click, with eight units (indices 0 to 7) instead of ten. It
    ''' reads InputdenTxt and the den lists and writes OutputdenTxt.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        InputdenLb.Text = InputdenLis.SelectedItem
        OutputdenLb.Text = OutputdenLis.SelectedItem
        ' As with the area lists, -1 here empties the output box.
        i = InputdenLis.SelectedIndex
        j = OutputdenLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputdenTxt.Text = ""
            Exit Sub
        End If
        ' Inp is overwritten here with the density text, replacing any value left by an area
        ' conversion. The IsNumeric check guards the multiplications below just as in the area
        ' handler.
        Inp = InputdenTxt.Text
        If (Not IsNumeric(Inp)) Then
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If
        ' Rows and columns 4 and 5 hold identical factors throughout, so choosing either index
        ' gives the same number. For example, row 0 gives 16.018463374 for both.
        Select Case i
            Case 0
                Select Case j

                    Case 0
                        ' As in the area table, the same-unit case at index 0 copies the input
                        ' rather than multiplying.
                        Outp = Inp
                    Case 1
                        Outp = Inp * 0.000578703704
                    Case 2
                        Outp = Inp * 0.133680556
                    Case 3
                        Outp = Inp * 0.160543576
                    Case 4
                        Outp = Inp * 16.018463374
                    Case 5
                        Outp = Inp * 16.018463374
                    Case 6
                        Outp = Inp * 0.0160184634
                    Case 7
                        Outp = Inp * 0.0310809502
                End Select

            Case 1

                Select Case j

                    Case 0
                        ' Rounding again: 1728 here and 0.000578703704 in row 0 multiply to about
                        ' 1.0000000005, not exactly 1.
                        Outp = Inp * 1728
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 231
                    Case 3
                        Outp = Inp * 277.4193
                    Case 4
                        Outp = Inp * 27679.904710203
                    Case 5
                        Outp = Inp * 27679.904710203
                    Case 6
                        Outp = Inp * 27.67990471
                    Case 7
                        Outp = Inp * 53.707881896
                End Select

                '***lb/gal***
            Case 2
                Select Case j

                    Case 0
                        ' Worked example: an input of 2 with i = 2 and j = 0 gives 2 * 7.480519481
                        ' = 14.961038962.
                        Outp = Inp * 7.480519481
                    Case 1
                        Outp = Inp * 0.00432900433
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1.200949351
                    Case 4
                        Outp = Inp * 119.826427317
                    Case 5
                        Outp = Inp * 119.826427317
                    Case 6
                        Outp = Inp * 0.119826427
                    Case 7
                        Outp = Inp * 0.232501653
                End Select
                '***lb/UKgal***
            Case 3
                Select Case j

                    Case 0
                        Outp = Inp * 6.228838441
                    Case 1
                        Outp = Inp * 0.00360465188
                    Case 2
                        Outp = Inp * 0.832674583
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 99.776420423
                    Case 5
                        Outp = Inp * 99.776420423
                    Case 6
                        Outp = Inp * 0.0997764204
                    Case 7
                        Outp = Inp * 0.193598217
                End Select
            Case 4
                Select Case j

                    Case 0
                        Outp = Inp * 0.0624279606
                    Case 1
                        Outp = Inp * 0.000036127292
                    Case 2
                        Outp = Inp * 0.00834540445
                    Case 3
                        Outp = Inp * 0.0100224081
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.001
                    Case 7
                        Outp = Inp * 0.00194032033
                End Select
            ' Row 5 repeats every factor of row 4, including 1 for both index 4 and index 5.
            Case 5
                Select Case j

                    Case 0
                        Outp = Inp * 0.0624279606
                    Case 1
                        Outp = Inp * 0.000036127292
                    Case 2
                        Outp = Inp * 0.00834540445

                    Case 3
                        Outp = Inp * 0.0100224081
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 0.001
                    Case 7
                        Outp = Inp * 0.00194032033
                End Select
            Case 6
                Select Case j

                    Case 0
                        Outp = Inp * 62.427960576
                    Case 1
                        Outp = Inp * 0.036127292
                    Case 2
                        Outp = Inp * 8.345404452
                    Case 3
                        Outp = Inp * 10.022408058
                    Case 4
                        ' Entering 2.5 with i = 6 and j = 4 yields 2500, and row 4, column 6 holds
                        ' the matching 0.001.
                        Outp = Inp * 1000
                    Case 5
                        Outp = Inp * 1000
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 1.940320332
                End Select
            Case 7
                Select Case j

                    Case 0
                        Outp = Inp * 32.174048556
                    Case 1
                        Outp = Inp * 0.0186192411
                    Case 2
                        Outp = Inp * 4.301044685
                    Case 3
                        Outp = Inp * 5.165336822
                    Case 4
                        Outp = Inp * 515.378818393
                    Case 5
                        Outp = Inp * 515.378818393
                    Case 6
                        Outp = Inp * 0.515378818
                    Case 7
                        Outp = Inp * 1
                End Select
        End Select
        ' Reached only when both indices are set and the input is numeric. The earlier exits leave
        ' the box either emptied or unchanged.
        OutputdenTxt.Text = Outp
    End Sub
End Class

' Two button handlers convert a number typed into a text box from one unit to another: one handles
' heat capacity, the other heat flux. The units are picked by the selected positions in an input
' list and an output list. Each handler copies the chosen list items into caption labels, empties
' the output box when either list has no selection, and rejects non-numeric input with a message
' box. The conversion is one multiplication by a constant from a nested Select Case table, whose
' row is the input index and whose column is the output index. Both handlers use i, j, Inp and
' Outp, which neither method declares, and every other handler has an empty body.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        ' The captions are set before the selection check, so they change on every click even when
        ' no conversion follows.
        InputhcLb.Text = InputhcLis.SelectedItem
        OutputhcLb.Text = OutputhcLis.SelectedItem


        ' SelectedIndex is -1 when nothing is selected; the text box is then emptied and nothing
        ' is converted.
        i = InputhcLis.SelectedIndex
        j = OutputhcLis.SelectedIndex
        ' Or evaluates both comparisons, and a missing selection in either list alone is enough to
        ' empty the box.
        If i = -1 Or j = -1 Then
            OutputhcTxt.Text = ""
            Exit Sub
        End If
        ' The raw text is taken first and checked afterwards, so every later step only sees text
        ' that IsNumeric has accepted.
        Inp = InputhcTxt.Text

        ' An empty box also fails IsNumeric, so it gets the message rather than a zero result. The
        ' output box keeps whatever it showed before, because this path never touches it.
        If Not IsNumeric(Inp) Then
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If

        ' Each cell holds how many output units equal one input unit, so Outp = Inp times the
        ' factor at row i, column j. For example, input 5 with i = 0 and j = 2 gives 5 * 4.1868 =
        ' 20.934. The factors on the diagonal are 1, so both lists are expected to list the units
        ' in the same order.
        Select Case i

            Case 0
                Select Case j
                    Case 0
                        ' Unlike the other same-unit cells, which multiply by 1, this cell assigns
                        ' the input directly with no multiplication.
                        Outp = Inp
                    Case 1
                        Outp = Inp * 0.0041868
                    Case 2
                        Outp = Inp * 4.1868
                    Case 3
                        Outp = Inp * 4186.8
                    ' Column 4 repeats column 2's factor in every row, and column 9 repeats column
                    ' 3's, so choosing either unit of a pair as output gives the same number.
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 4.1868
                    Case 5
                        Outp = Inp * 41868000
                    Case 6
                        Outp = Inp * 1.000669216
                    Case 7
                        Outp = Inp * 1.000669216
                    ' Row 0 and column 8 are near-inverses: 453.895921299 here and 0.00220314824
                    ' at row 8, column 0 multiply to about 1.
                    Case 8
                        Outp = Inp * 453.895921299
                    Case 9
                        Outp = Inp * 4186.8
                End Select
            Case 1
                Select Case j
                    Case 0
                        Outp = Inp * 238.845896627
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 1000
                    Case 3
                        Outp = Inp * 1000000
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 1000
                    Case 5
                        ' The # suffix makes the literal a Double.
                        Outp = Inp * 10000000000#
                    Case 6
                        Outp = Inp * 239.005736138
                    Case 7
                        Outp = Inp * 239.005736138
                    Case 8
                        Outp = Inp * 108411.178298279
                    Case 9
                        Outp = Inp * 1000000
                End Select
            ' Row 2 and row 4 carry the same ten factors, so either input index converts the same
            ' way.
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 0.238845897
                    Case 1
                        Outp = Inp * 0.001
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1000
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 10000000
                    Case 6
                        Outp = Inp * 0.239005736
                    Case 7
                        Outp = Inp * 0.239005736
                    Case 8
                        Outp = Inp * 108.411178298
                    Case 9
                        Outp = Inp * 1000
                End Select
            ' Row 3 matches row 9 factor for factor, mirroring how column 3 matches column 9.
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 0.000238845897
                    Case 1
                        Outp = Inp * 0.000001
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 10000
                    Case 6
                        Outp = Inp * 0.000239005736
                    Case 7
                        Outp = Inp * 0.000239005736
                    Case 8
                        Outp = Inp * 0.108411178
                    Case 9
                        Outp = Inp * 1
                End Select
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 0.238845897
                    Case 1
                        Outp = Inp * 0.001
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1000
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 10000000
                    Case 6
                        Outp = Inp * 0.239005736
                    Case 7
                        Outp = Inp * 0.239005736
                    Case 8
                        Outp = Inp * 108.411178298
                    Case 9
                        Outp = Inp * 1000
                End Select
            ' Row 5 holds the reciprocals of column 5. For example, row 1 column 5 is 1E10 and row
            ' 5 column 1 is 1E-10, so a round trip through index 5 returns the start value.
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 2.38845896627E-08
                    Case 1
                        Outp = Inp * 1.0E-10
                    Case 2
                        Outp = Inp * 1.0E-7
                    Case 3
                        Outp = Inp * 0.0001
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 1.0E-7
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 2.39005736138E-08
                    Case 7
                        Outp = Inp * 2.39005736138E-08
                    Case 8
                        Outp = Inp * 1.08411178E-05
                    Case 9
                        Outp = Inp * 0.0001
                End Select
            ' Rows 6 and 7 are identical, and each has factor 1 in both columns 6 and 7.
            ' Converting between these two indices therefore never changes the value.
            Case 6
                Select Case j
                    Case 0
                        Outp = Inp * 0.999331231
                    Case 1
                        Outp = Inp * 0.004184
                    Case 2
                        Outp = Inp * 4.184
                    Case 3
                        Outp = Inp * 4184
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 4.184
                    Case 5
                        Outp = Inp * 41840000
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 453.59237
                    Case 9
                        Outp = Inp * 4184
                End Select
            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 0.999331231
                    Case 1
                        Outp = Inp * 0.004184
                    Case 2
                        Outp = Inp * 4.184
                    Case 3
                        Outp = Inp * 4184
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 4.184
                    Case 5
                        Outp = Inp * 41840000
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 453.59237
                    Case 9
                        Outp = Inp * 4184
                End Select
            ' Row 8 and column 8 hold the only factors with long non-round digit strings, so round
            ' trips through index 8 recover the start value only to about nine significant digits.
            Case 8
                Select Case j
                    Case 0
                        Outp = Inp * 0.00220314824
                    Case 1
                        Outp = Inp * 9.22414104982E-06
                    Case 2
                        Outp = Inp * 0.00922414105
                    Case 3
                        Outp = Inp * 9.22414105
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 0.00922414105
                    Case 5
                        Outp = Inp * 92241.410498153
                    Case 6
                        Outp = Inp * 0.00220462262
                    Case 7
                        Outp = Inp * 0.00220462262
                    Case 8
                        Outp = Inp * 1
                    Case 9
                        Outp = Inp * 9.22414105
                End Select
            ' This row is the last one handled, so an input index above 9 leaves the outer Select
            ' with no match.
            Case 9
                Select Case j
                    Case 0
                        Outp = Inp * 0.000238845897
                    Case 1
                        Outp = Inp * 0.000001
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1
                    Case 4 ' (International Steam Table calorie)
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 10000
                    Case 6
                        Outp = Inp * 0.000239005736
                    Case 7
                        Outp = Inp * 0.000239005736
                    Case 8
                        Outp = Inp * 0.108411178
                    Case 9
                        Outp = Inp * 1
                End Select
        End Select
        ' When i or j matches no Case, Outp receives no assignment in this click before it is
        ' written to the box.
        OutputhcTxt.Text = Outp

    End Sub

    Private Sub Label2_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Focus entering the group box runs this handler, but it does nothing, so conversion happens
    ''' only through the button.
    ''' </summary>
    Private Sub GroupBox29_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox29.Enter

    End Sub

    Private Sub TextBox1_TextChanged_4(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox30_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox30.Enter

    End Sub

    Private Sub TextBox2_TextChanged_4(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Converts with a 9 x 9 table, indices 0 to 8, built like the one in Button14_Click. A -1
    ''' index from an empty selection empties the output box.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        ' These are the heat-flux counterparts of the heat-capacity captions, also set before the
        ' selection check.
        InputhfLb.Text = InputhfLis.SelectedItem
        OutputhfLb.Text = OutputhfLis.SelectedItem


        i = InputhfLis.SelectedIndex
        j = OutputhfLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputhfTxt.Text = ""
            Exit Sub
        End If
        ' A non-numeric value here only triggers the message, and OutputhfTxt keeps its previous
        ' text.
        Inp = InputhfTxt.Text

        If Not IsNumeric(Inp) Then
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If

        ' Opposite cells are reciprocals. Row 8, column 2 is 0.04184 and row 2, column 8 is
        ' 23.900573614, whose product is about 1.0000.
        Select Case i
            Case 0
                Select Case j
                    Case 0
                        ' Same-unit conversion at index 0 copies the input straight across, as in
                        ' the heat-capacity table.
                        Outp = Inp
                    Case 1
                        ' This is 1/3600, the inverse of row 1, column 0. For example, 7200
                        ' converted from index 0 to index 1 gives about 2.
                        Outp = Inp * 0.000277777778
                    Case 2
                        Outp = Inp * 3.15459074506E-06
                    Case 3
                        Outp = Inp * 0.00315459075
                    Case 4
                        Outp = Inp * 3.154590745
                    Case 5
                        Outp = Inp * 0.000315459075
                    Case 6
                        Outp = Inp * 2.71427502
                    Case 7
                        Outp = Inp * 0.00175114167
                    Case 8
                        Outp = Inp * 7.53965283E-05
                End Select
            Case 1
                Select Case j
                    Case 0
                        Outp = Inp * 3600
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 0.0113565267
                    Case 3
                        Outp = Inp * 11.356526682
                    Case 4
                        Outp = Inp * 11356.526682227
                    Case 5
                        Outp = Inp * 1.135652668
                    Case 6
                        Outp = Inp * 9771.39007075
                    Case 7
                        Outp = Inp * 6.304110018
                    Case 8
                        Outp = Inp * 0.271427502
                End Select
            ' Within row 2, columns 3, 4 and 5 are exact powers of ten (1000, 1000000, 100). Rows
            ' 3, 4 and 5 hold the matching inverses 0.001, 0.000001 and 0.01 in column 2.
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 316998.330628151
                    Case 1
                        Outp = Inp * 88.055091841
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1000
                    Case 4
                        Outp = Inp * 1000000
                    Case 5
                        Outp = Inp * 100
                    Case 6
                        Outp = Inp * 860420.650095602
                    Case 7
                        Outp = Inp * 555.108986616
                    Case 8
                        Outp = Inp * 23.900573614
                End Select
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 316.998330628
                    Case 1
                        Outp = Inp * 0.0880550918
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 1000
                    Case 5
                        Outp = Inp * 0.1
                    Case 6
                        Outp = Inp * 860.420650096
                    Case 7
                        Outp = Inp * 0.555108987
                    Case 8
                        Outp = Inp * 0.0239005736
                End Select
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 0.316998331
                    Case 1
                        Outp = Inp * 0.0000880550918
                    Case 2
                        Outp = Inp * 0.000001
                    Case 3
                        Outp = Inp * 0.001
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 0.0001
                    Case 6
                        Outp = Inp * 0.86042065
                    Case 7
                        Outp = Inp * 0.000555108987
                    Case 8
                        Outp = Inp * 0.0000239005736
                End Select
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 3169.983306282
                    Case 1
                        Outp = Inp * 0.880550918
                    Case 2
                        Outp = Inp * 0.01
                    Case 3
                        Outp = Inp * 10
                    Case 4
                        Outp = Inp * 10000
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 8604.206500956
                    Case 7
                        Outp = Inp * 5.551089866
                    Case 8
                        Outp = Inp * 0.239005736
                End Select
            ' Row 6 and column 6 are reciprocal pairs. Row 6, column 7 is 0.00064516 and row 7,
            ' column 6 is 1550.003100006, whose product is about 1.
            Case 6
                Select Case j
                    Case 0
                        Outp = Inp * 0.368422504
                    Case 1
                        Outp = Inp * 0.000102339585
                    Case 2
                        Outp = Inp * 1.16222222222E-06
                    Case 3
                        Outp = Inp * 0.00116222222
                    Case 4
                        Outp = Inp * 1.162222222
                    Case 5
                        Outp = Inp * 0.000116222222
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 0.00064516
                    Case 8
                        Outp = Inp * 2.77777778E-05
                End Select
            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 571.05602372
                    Case 1
                        Outp = Inp * 0.158626673
                    Case 2
                        Outp = Inp * 0.00180144805
                    Case 3
                        Outp = Inp * 1.801448047
                    Case 4
                        Outp = Inp * 1801.448047341
                    Case 5
                        Outp = Inp * 0.180144805
                    Case 6
                        Outp = Inp * 1550.003100006
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 0.0430556417
                End Select
            ' Row 8 is the last row, so an input index above 8 matches nothing and Outp is not
            ' assigned here.
            Case 8
                Select Case j
                    Case 0
                        Outp = Inp * 13263.210153482
                    Case 1
                        Outp = Inp * 3.684225043
                    Case 2
                        Outp = Inp * 0.04184
                    Case 3
                        Outp = Inp * 41.84
                    Case 4
                        Outp = Inp * 41840
                    Case 5
                        Outp = Inp * 4.184
                    Case 6
                        ' 36000 is the exact inverse of row 6, column 8 (2.77777778E-05), so 1
                        ' converted from index 8 to index 6 and back returns about 1.
                        Outp = Inp * 36000
                    Case 7
                        Outp = Inp * 23.22576
                    Case 8
                        Outp = Inp * 1
                End Select
        End Select
        ' The result is written without rounding, so the box shows the full precision of the
        ' multiplication.
        OutputhfTxt.Text = Outp
    End Sub

    ''' <summary>
    ''' This handler and the two after it have no Handles clause and empty bodies, so this class
    ''' ties them to no event.
    ''' </summary>
    Private Sub GroupBox32_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox2_TextChanged_5(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub GroupBox31_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts angular speed. Case numbers are positions in the two lists: 0 rev/min, 1 rev/s, 2
    ''' rad/min, 3 rad/s, 4 deg/min, 5 deg/s. The factors show this: 0 to 1 divides by 60, and 0 to
    ''' 2 multiplies by 2π. Both lists must keep this order or every result is wrong.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' The labels copy the chosen unit names before any check, so they change even when no
        ' conversion follows; with no item selected, the label text is cleared.
        InputvaLb.Text = InputvaLis.SelectedItem
        OutputvaLb.Text = OutputvaLis.SelectedItem
        ' With nothing selected, SelectedIndex is -1; the output box is then emptied and nothing
        ' is converted.
        i = InputvaLis.SelectedIndex
        j = OutputvaLis.SelectedIndex
        ' Both lists are tested, so a missing source or a missing target alone is enough to blank
        ' the result instead of leaving a value from an earlier pair of units on screen.
        If i = -1 Or j = -1 Then
            OutputvaTxt.Text = ""
            Exit Sub
        End If
        Inp = InputvaTxt.Text
        ' This check runs before any conversion, so the conversions only see text that
        ' IsNumeric accepted.
        If IsNumeric(Inp) = False Then
            ' This path leaves OutputvaTxt holding its previous result. Only the empty-selection
            ' path above clears it.
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If

        ' The outer Case is the source unit and the inner Case the target. Each factor is target
        ' units per one source unit, for example 30 rev/min to rad/s is 30 × 0.104719755 =
        ' 3.14159.
        Select Case i

            ' Row 0 is the base row: rev/min to rad/s is 2π / 60 = 0.104719755, and rev/min to
            ' deg/s is 360 / 60 = 6.
            Case 0
                Select Case j

                    Case 0
                        ' Source and target are the same unit, so the value passes through, only
                        ' narrowed to Single.
                        Outp = Inp

                    Case 1
                        ' 1 / 60 is rounded to 0.0166666667, so 60 rev/min gives 1.000000002 rev/s
                        ' rather than exactly 1.
                        Outp = Inp * 0.0166666667

                    Case 2
                        Outp = Inp * 6.283185307

                    Case 3
                        Outp = Inp * 0.104719755

                    Case 4
                        Outp = Inp * 360

                    Case 5
                        Outp = Inp * 6
                End Select

            ' Each rev/s factor is the rev/min factor times 60, for example 0.104719755 × 60 =
            ' 6.283185307 rad/s and 6 × 60 = 360 deg/s.
            Case 1
                Select Case j
                    Case 0
                        Outp = Inp * 60
                    Case 1
                        Outp = Inp * 1

                    Case 2
                        Outp = Inp * 376.991118431
                    Case 3
                        Outp = Inp * 6.283185307
                    Case 4
                        Outp = Inp * 21600
                    Case 5
                        Outp = Inp * 360
                End Select

            ' Dividing by 2π turns radians into revolutions, so 1 / 6.283185307 = 0.159154943
            ' rev/min per rad/min. The factor 57.295779513 is 180 / π degrees per radian.
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 0.159154943
                    Case 1
                        Outp = Inp * 0.00265258238
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 0.0166666667
                    Case 4
                        Outp = Inp * 57.295779513
                    Case 5
                        ' 57.295779513 deg/min divided by 60 gives 0.954929659 deg/s.
                        Outp = Inp * 0.954929659
                End Select

            ' 60 / 2π = 9.549296586 rev/min per rad/s, so 10 rad/s shows as about 95.49 rev/min.
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 9.549296586
                    Case 1
                        Outp = Inp * 0.159154943
                    Case 2
                        Outp = Inp * 60
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 3437.746770785
                    Case 5
                        Outp = Inp * 57.295779513
                End Select

            ' 1 / 360 = 0.00277777778 rev per degree and π / 180 = 0.0174532925 rad per degree.
            ' The per-second targets divide these by 60.
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 0.00277777778
                    Case 1
                        ' 1 / (360 × 60) = 1 / 21600 = 0.0000462962963 rev/s per deg/min.
                        Outp = Inp * 0.0000462962963
                    Case 2
                        Outp = Inp * 0.0174532925
                    Case 3
                        Outp = Inp * 0.000290888209
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 0.0166666667
                End Select

            ' One deg/s is 60 deg/min, so every entry here is 60 times the matching deg/min entry,
            ' for example 0.00277777778 × 60 = 0.166666667 rev/min.
            Case 5
                Select Case j

                    Case 0
                        Outp = Inp * 0.166666667
                    Case 1
                        Outp = Inp * 0.00277777778
                    Case 2
                        ' 0.0174532925 × 60 = 1.047197551 rad/min per deg/s.
                        Outp = Inp * 1.047197551
                    Case 3
                        Outp = Inp * 0.0174532925
                    Case 4
                        Outp = Inp * 60
                    Case 5
                        Outp = Inp * 1
                End Select

        End Select

        ' The Single is turned into text with the current culture's number format.
        OutputvaTxt.Text = Outp
    End Sub

    ''' <summary>
    ''' Converts energy per mass. Positions are 0 BTU/lb, 1 MJ/kg, 2 kJ/kg, 3 J/kg, 4 J/g, 5 erg/g,
    ''' 6 kcal/kg, 7 cal/g, 8 cal/lb. kJ/kg equals J/g and kcal/kg equals cal/g, so rows and columns
    ''' 2 and 4, and 6 and 7, carry the same factors.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' As in the angular converter, the labels follow the lists before the index and number
        ' checks run.
        InputentmLb.Text = InputentmLis.SelectedItem
        OutputentmLb.Text = OutputentmLis.SelectedItem
        ' As in the angular converter, an empty selection gives -1 and empties the output box.
        i = InputentmLis.SelectedIndex
        j = OutputentmLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputentmTxt.Text = ""
            Exit Sub
        End If
        Inp = InputentmTxt.Text
        ' A rejected input leaves OutputentmTxt showing its earlier result, because only an empty
        ' selection clears it.
        If IsNumeric(Inp) = False Then
            MessageBox.Show("Input value is not a number")
            Exit Sub
        End If

        ' For example, 1 BTU/lb is 2.326 kJ/kg, and 1 cal/g is 453.59237 cal/lb, the number of
        ' grams in one pound.
        Select Case i
            ' The BTU/lb row starts from 1 BTU/lb = 2.326 kJ/kg. The MJ/kg and J/kg entries shift
            ' that by a factor of 1000, and the kcal/kg entry is 2.326 / 4.184 = 0.555927342.
            Case 0
                Select Case j
                    Case 0
                        Outp = Inp
                    Case 1
                        Outp = Inp * 0.002326
                    Case 2
                        Outp = Inp * 2.326
                    Case 3
                        Outp = Inp * 2326
                    Case 4
                        Outp = Inp * 2.326
                    Case 5
                        ' One J/g is 10^7 erg/g, so 2.326 J/g per BTU/lb gives 23,260,000.
                        Outp = Inp * 23260000
                    Case 6
                        Outp = Inp * 0.555927342
                    Case 7
                        Outp = Inp * 0.555927342
                    Case 8
                        ' 0.555927342 cal/g × 453.59237 g/lb = 252.164400722 cal/lb.
                        Outp = Inp * 252.164400722
                End Select

            ' 1000 / 2.326 = 429.922613929 BTU/lb per MJ/kg, and 1000 / 4.184 = 239.005736138
            ' kcal/kg per MJ/kg.
            Case 1
                Select Case j
                    Case 0
                        Outp = Inp * 429.922613929
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 1000
                    Case 3
                        Outp = Inp * 1000000
                    Case 4
                        Outp = Inp * 1000
                    Case 5
                        ' One MJ/kg is 1000 J/g, and 1000 × 10^7 erg/g gives 1E+10.
                        Outp = Inp * 10000000000.0
                    Case 6
                        Outp = Inp * 239.005736138
                    Case 7
                        Outp = Inp * 239.005736138
                    Case 8
                        ' 239.005736138 × 453.59237 = 108411.178 cal/lb per MJ/kg.
                        Outp = Inp * 108411.178298279
                End Select

            ' The kJ/kg row is the MJ/kg row divided by 1000. Row 4 repeats it entry for entry
            ' because J/g and kJ/kg are the same quantity.
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 0.429922614
                    Case 1
                        Outp = Inp * 0.001
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1000
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 10000000
                    Case 6
                        Outp = Inp * 0.239005736
                    Case 7
                        Outp = Inp * 0.239005736
                    Case 8
                        Outp = Inp * 108.411178298
                End Select

            ' The J/kg row is a further 1000 times smaller. For erg/g, 1 J/kg = 0.001 J/g = 10^4
            ' erg/g.
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 0.000429922614
                    Case 1
                        Outp = Inp * 0.000001
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 10000
                    Case 6
                        Outp = Inp * 0.000239005736
                    Case 7
                        Outp = Inp * 0.000239005736
                    Case 8
                        Outp = Inp * 0.108411178
                End Select

            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 0.429922614
                    Case 1
                        Outp = Inp * 0.001
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 1000
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 10000000
                    Case 6
                        Outp = Inp * 0.239005736
                    Case 7
                        Outp = Inp * 0.239005736
                    Case 8
                        Outp = Inp * 108.411178298
                End Select

            ' 1 erg/g = 1E-07 J/g = 1E-04 J/kg. The other entries are the J/g row times 1E-07, for
            ' example 0.429922614 × 1E-07 ≈ 4.299E-08 BTU/lb.
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 4.29922613929E-08
                    Case 1
                        Outp = Inp * 1.0E-10
                    Case 2
                        Outp = Inp * 1.0E-07
                    Case 3
                        Outp = Inp * 0.0001
                    Case 4
                        Outp = Inp * 1.0E-07
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        Outp = Inp * 2.39005736138E-08
                    Case 7
                        Outp = Inp * 2.39005736138E-08
                    Case 8
                        Outp = Inp * 1.08411178E-05
                End Select

            ' 1 kcal/kg = 4.184 kJ/kg, and 4.184 / 2.326 = 1.798796217 BTU/lb. Row 7 is identical
            ' because cal/g and kcal/kg are equal.
            Case 6
                Select Case j
                    Case 0
                        Outp = Inp * 1.798796217
                    Case 1
                        Outp = Inp * 0.004184
                    Case 2
                        Outp = Inp * 4.184
                    Case 3
                        Outp = Inp * 4184
                    Case 4
                        Outp = Inp * 4.184
                    Case 5
                        ' 4.184 J/g × 10^7 = 41,840,000 erg/g.
                        Outp = Inp * 41840000
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 453.59237
                End Select

            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 1.798796217
                    Case 1
                        Outp = Inp * 0.004184
                    Case 2
                        Outp = Inp * 4.184
                    Case 3
                        Outp = Inp * 4184
                    Case 4
                        Outp = Inp * 4.184
                    Case 5
                        Outp = Inp * 41840000
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 453.59237
                End Select

            ' The cal/lb row is the reverse of the cal/lb column, for example 1 / 453.59237 =
            ' 0.00220462262 for cal/g and kcal/kg.
            Case 8
                Select Case j
                    Case 0
                        ' 1.798796217 BTU/lb divided by 453.59237 = 0.00396566683 BTU/lb per
                        ' cal/lb.
                        Outp = Inp * 0.00396566683
                    Case 1
                        Outp = Inp * 9.22414104982E-06
                    Case 2
                        Outp = Inp * 0.00922414105
                    Case 3
                        Outp = Inp * 9.22414105
                    Case 4
                        Outp = Inp * 0.00922414105
                    Case 5
                        ' 0.00922414105 J/g × 10^7 = 92241.410498 erg/g per cal/lb.
                        Outp = Inp * 92241.410498153
                    Case 6
                        Outp = Inp * 0.00220462262
                    Case 7
                        Outp = Inp * 0.00220462262
                    Case 8
                        Outp = Inp * 1
                End Select
        End Select
        OutputentmTxt.Text = Outp
    End Sub
    ''' <summary>
    ''' This handler and the four after it have empty bodies. Their Handles clauses only bind events
    ''' for controls that none of the conversions in this file reads or writes.
    ''' </summary>
    Private Sub OutputentvTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputentvTxt.TextChanged

    End Sub
    Private Sub GroupBox16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox16.Enter

    End Sub

    Private Sub GroupBox15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox15.Enter

    End Sub

    Private Sub InputentvLb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputentvLb.Click


    End Sub

    Private Sub OutputentvLb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutputentvLb.Click

    End Sub

    Private Sub InputentvTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputentvTxt.TextChanged

    End Sub

End Class

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Handles the convert button for the energy group. It reads both list selections and the typed
    ''' text, picks one factor from a 13 by 13 table of nested Select Case blocks, multiplies, and
    ''' writes the result. Unlike Button8_Click, it declares no local i, j, Inp or Outp here.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The labels echo the chosen unit names next to the input and output values.
        InputenLb.Text = InputenLis.SelectedItem
        ' SelectedItem is an Object, so assigning it to Text relies on implicit conversion. With
        ' no selection, the label ends up empty.
        OutputenLb.Text = OutputenLis.SelectedItem
        ' SelectedIndex is -1 when nothing is selected; the text box is then emptied and nothing
        ' is converted.
        i = InputenLis.SelectedIndex
        j = OutputenLis.SelectedIndex
        ' Or evaluates both comparisons, and either list alone being unselected is enough to stop.
        If i = -1 Or j = -1 Then
            OutputenTxt.Text = ""
            ' The labels set above keep their new text even though no conversion happens.
            Exit Sub
        End If
        ' Inp keeps the raw text, and each multiplication below converts it to a number again. The
        ' same current-culture rules as IsNumeric therefore apply to the value actually used.
        Inp = InputenTxt.Text

        ' Without this check, the implicit String to Double conversion in the multiplications
        ' below throws on non-numeric text. IsNumeric also rejects empty text, and it follows the
        ' current culture's number format.
        If Not IsNumeric(Inp) Then
            ' Only a message is shown. OutputenTxt keeps the previous result, which can now sit
            ' next to the new unit labels.
            MessageBox.Show("Input value is not a number")
        Else
            ' The row index is the source unit and the column index is the target unit. Both list
            ' boxes must therefore hold the same 13 units in the same order, indices 0 to 12. The
            ' diagonal is always 1, and each factor is the reciprocal of its mirror: row 0 column
            ' 1 is 0.00105505585 and row 1 column 0 is 947.817120313, whose product is about
            ' 1.0000.
            Select Case i

                'Conversion of Energy group
                Case 0

                    ' Row 0 is row 3 scaled by 1055.05585262, its own column 3 factor. Row 3
                    ' column 1 is 1.0E-6, and 1.0E-6 × 1055.05585262 gives the 0.00105505585
                    ' below. Neither Select Case has a Case Else, so an index above 12 leaves Outp
                    ' unassigned in this call.
                    Select Case j
                        Case 0
                            ' No factor is applied here; the string is converted to Single
                            ' directly.
                            Outp = Inp
                        Case 1
                            Outp = Inp * 0.00105505585
                        Case 2
                            Outp = Inp * 1.055055853
                        Case 3
                            Outp = Inp * 1055.05585262
                        Case 4
                            ' This is 1055.05585262 × 1.0E+7. Outp keeps about 7 significant
                            ' digits, so for an input of 1 this product displays as 1.055056E+10.
                            Outp = Inp * 1.05505585262E+10
                        Case 5
                            Outp = Inp * 0.252164401
                        Case 6
                            Outp = Inp * 252.164400722
                        Case 7
                            ' 0.00029307107 is 1055.05585262 / 3.6E+6, matching the 3.6E+6 that
                            ' row 7 uses for column 3.
                            Outp = Inp * 0.00029307107
                        Case 8
                            Outp = Inp * 1055.05585262
                        Case 9
                            ' 778.169262266 is 1055.05585262 × 0.737562149, the row 3 column 9
                            ' factor.
                            Outp = Inp * 778.169262266
                        Case 10
                            Outp = Inp * 1055.05585262
                        Case 11
                            Outp = Inp * 107.585755851
                        Case 12
                            Outp = Inp * 1.05505585262E+10
                    End Select

                ' Row 1 is row 3 times 1.0E+6, so each factor here is the row 3 factor moved six
                ' places. For example, 0.00094781712 becomes 947.81712 in column 0, and
                ' 2.77777777778E-7 becomes 0.277777778 in column 7.
                Case 1


                    Select Case j
                        Case 0
                            Outp = Inp * 947.817120313
                        Case 1
                            ' The diagonal here is written as a multiplication by 1, unlike row 0
                            ' column 0. Both give the input converted to the type of Outp.
                            Outp = Inp * 1
                        Case 2
                            Outp = Inp * 1000
                        Case 3
                            Outp = Inp * 1.0E+6
                        Case 4
                            Outp = Inp * 1.0E+13
                        Case 5
                            ' 239.005736138 is 1000 / 4.184. Multiplied by row 5 column 1,
                            ' 0.004184, it gives 1.
                            Outp = Inp * 239.005736138
                        Case 6
                            ' 239005.736137667 is 1.0E+6 / 4.184, and row 6 column 1 holds its
                            ' reciprocal 4.184E-6.
                            Outp = Inp * 239005.736137667
                        Case 7
                            Outp = Inp * 0.277777778
                        Case 8
                            Outp = Inp * 1.0E+6
                        Case 9
                            ' 737562.149277265 is 1.0E+6 times the row 3 factor 0.737562149. Row 9
                            ' column 1 holds its reciprocal, 1.35581794833E-6.
                            Outp = Inp * 737562.149277265
                        Case 10
                            Outp = Inp * 1.0E+6
                        Case 11
                            Outp = Inp * 101971.621297793
                        Case 12
                            Outp = Inp * 1.0E+13
                    End Select

                ' Row 2 is row 3 times 1000. For example, 0.737562149 becomes 737.562149277 in
                ' column 9.
                Case 2


                    Select Case j
                        Case 0
                            Outp = Inp * 0.94781712
                        Case 1
                            Outp = Inp * 0.001
                        Case 2
                            Outp = Inp * 1
                        Case 3
                            Outp = Inp * 1000
                        Case 4
                            Outp = Inp * 1.0E+10
                        Case 5
                            Outp = Inp * 0.239005736
                        Case 6
                            Outp = Inp * 239.005736138
                        Case 7
                            Outp = Inp * 0.000277777778
                        Case 8
                            Outp = Inp * 1000
                        Case 9
                            Outp = Inp * 737.562149277
                        Case 10
                            Outp = Inp * 1000
                        Case 11
                            ' 101.971621298 is 1000 / 9.80665, the reciprocal of row 11 column 2,
                            ' 0.00980665.
                            Outp = Inp * 101.971621298
                        Case 12
                            Outp = Inp * 1.0E+10
                    End Select

                ' Rows 3, 8 and 10 hold identical factors, and so do rows 4 and 12; the same holds
                ' for those columns in every row. A factor changed for one of these indices must
                ' be changed in its twins too.
                Case 3


                    ' Row 3 is the base row. Every other row equals this row times that row's own
                    ' column 3 factor, to the precision the factors are written with, so a change
                    ' to a row 3 factor has to be scaled into every other row.
                    Select Case j
                        Case 0
                            Outp = Inp * 0.00094781712
                        Case 1
                            Outp = Inp * 1.0E-6
                        Case 2
                            Outp = Inp * 0.001
                        Case 3
                            Outp = Inp * 1
                        Case 4
                            Outp = Inp * 1.0E+7
                        Case 5
                            Outp = Inp * 0.000239005736
                        Case 6
                            Outp = Inp * 0.239005736
                        Case 7
                            Outp = Inp * 2.77777777778E-7
                        Case 8
                            Outp = Inp * 1
                        Case 9
                            Outp = Inp * 0.737562149
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 0.101971621
                        Case 12
                            Outp = Inp * 1.0E+7
                    End Select

                ' Row 4 is row 3 times 1.0E-7, so 0.737562149 × 1.0E-7 gives the 7.37562149277E-8
                ' in column 9. A very small input times factors this small can fall below what a
                ' Single keeps and read 0.
                Case 4


                    Select Case j
                        Case 0
                            Outp = Inp * 9.47817120313E-11
                        Case 1
                            Outp = Inp * 1.0E-13
                        Case 2
                            Outp = Inp * 1.0E-10
                        Case 3
                            Outp = Inp * 1.0E-7
                        Case 4
                            Outp = Inp * 1
                        Case 5
                            Outp = Inp * 2.39005736138E-11
                        Case 6
                            Outp = Inp * 2.39005736138E-8
                        Case 7
                            Outp = Inp * 2.77777777778E-14
                        Case 8
                            Outp = Inp * 1.0E-7
                        Case 9
                            Outp = Inp * 7.37562149277E-8
                        Case 10
                            Outp = Inp * 1.0E-7
                        Case 11
                            Outp = Inp * 1.01971621298E-8
                        Case 12
                            Outp = Inp * 1
                    End Select

                ' Rows 5 and 6 differ by a factor of 1000 in every column, for example 4184 here
                ' and 4.184 in row 6 column 3. To match, row 5 column 6 is 1000 and row 6 column 5
                ' is 0.001.
                Case 5


                    Select Case j
                        Case 0
                            Outp = Inp * 3.965666831
                        Case 1
                            Outp = Inp * 0.004184
                        Case 2
                            Outp = Inp * 4.184
                        Case 3
                            ' 4184 is this row's column 3 factor, and the whole row is row 3 times
                            ' 4184. For example, 0.737562149 × 4184 gives the 3085.960032576 in
                            ' column 9.
                            Outp = Inp * 4184
                        Case 4
                            Outp = Inp * 4.184E+10
                        Case 5
                            Outp = Inp * 1
                        Case 6
                            Outp = Inp * 1000
                        Case 7
                            ' 0.00116222222 is 4184 / 3.6E+6.
                            Outp = Inp * 0.00116222222
                        Case 8
                            Outp = Inp * 4184
                        Case 9
                            Outp = Inp * 3085.960032576
                        Case 10
                            Outp = Inp * 4184
                        Case 11
                            Outp = Inp * 426.64926351
                        Case 12
                            Outp = Inp * 4.184E+10
                    End Select

                Case 6


                    Select Case j
                        Case 0
                            Outp = Inp * 0.00396566683
                        Case 1
                            Outp = Inp * 4.184E-6
                        Case 2
                            Outp = Inp * 0.004184
                        Case 3
                            Outp = Inp * 4.184
                        Case 4
                            Outp = Inp * 4.184E+7
                        Case 5
                            Outp = Inp * 0.001
                        Case 6
                            Outp = Inp * 1
                        Case 7
                            ' 1.16222222222E-6 is 4.184 / 3.6E+6, the row 5 column 7 factor
                            ' divided by 1000.
                            Outp = Inp * 1.16222222222E-6
                        Case 8
                            Outp = Inp * 4.184
                        Case 9
                            Outp = Inp * 3.085960033
                        Case 10
                            Outp = Inp * 4.184
                        Case 11
                            Outp = Inp * 0.426649264
                        Case 12
                            Outp = Inp * 4.184E+7
                    End Select

                ' Row 7 column 3 is 3.6E+6, and row 3 column 7 is 2.77777777778E-7, its
                ' reciprocal.
                Case 7
                    ' The whole row is row 3 times 3.6E+6. For example, 0.737562149 × 3.6E+6 gives
                    ' the 2655223.7374 in column 9.
                    Select Case j
                        Case 0
                            Outp = Inp * 3412.141633128
                        Case 1
                            Outp = Inp * 3.6
                        Case 2
                            Outp = Inp * 3600
                        Case 3
                            Outp = Inp * 3.6E+6
                        Case 4
                            Outp = Inp * 3.6E+13
                        Case 5
                            Outp = Inp * 860.420650096
                        Case 6
                            Outp = Inp * 860420.650095602
                        Case 7
                            Outp = Inp * 1
                        Case 8
                            Outp = Inp * 3.6E+6
                        Case 9
                            Outp = Inp * 2655223.7374
                        Case 10
                            Outp = Inp * 3.6E+6
                        Case 11
                            ' 367097.836672054 is 3.6E+6 / 9.80665, so it and the row 11 column 7
                            ' factor 2.72406944444E-6 multiply to about 1.
                            Outp = Inp * 367097.836672054
                        Case 12
                            Outp = Inp * 3.6E+13
                    End Select

                Case 8
                    Select Case j
                        Case 0
                            Outp = Inp * 0.00094781712
                        Case 1
                            Outp = Inp * 1.0E-6
                        Case 2
                            Outp = Inp * 0.001
                        Case 3
                            Outp = Inp * 1
                        Case 4
                            Outp = Inp * 1.0E+7
                        Case 5
                            Outp = Inp * 0.000239005736
                        Case 6
                            Outp = Inp * 0.239005736
                        Case 7
                            Outp = Inp * 2.77777777778E-7
                        Case 8
                            Outp = Inp * 1
                        Case 9
                            Outp = Inp * 0.737562149
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 0.101971621
                        Case 12
                            Outp = Inp * 1.0E+7
                    End Select

                ' Column 9 in every row targets this same unit. For example, row 3 column 9 is
                ' 0.737562149 and here column 3 is 1.355817948, whose product is about 1.0000.
                Case 9 'ftlb
                    ' Row 9 is row 3 times 1.355817948, its column 3 factor. For example,
                    ' 0.00094781712 × 1.355817948 gives the 0.00128506746 in column 0.
                    Select Case j
                        Case 0
                            Outp = Inp * 0.00128506746
                        Case 1
                            Outp = Inp * 1.35581794833E-6
                        Case 2
                            Outp = Inp * 0.00135581795
                        Case 3
                            Outp = Inp * 1.355817948
                        Case 4
                            Outp = Inp * 1.35581794833E+7
                        Case 5
                            Outp = Inp * 0.000324048267
                        Case 6
                            Outp = Inp * 0.324048267
                        Case 7
                            Outp = Inp * 3.76616096759E-7
                        Case 8
                            Outp = Inp * 1.355817948
                        Case 9
                            Outp = Inp * 1
                        Case 10
                            Outp = Inp * 1.355817948
                        Case 11
                            ' 0.138254954 is 1.355817948 / 9.80665, the ratio of the column 3
                            ' factors of rows 9 and 11.
                            Outp = Inp * 0.138254954
                        Case 12
                            Outp = Inp * 1.35581794833E+7
                    End Select

                Case 10
                    Select Case j
                        Case 0
                            Outp = Inp * 0.00094781712
                        Case 1
                            Outp = Inp * 1.0E-6
                        Case 2
                            Outp = Inp * 0.001
                        Case 3
                            Outp = Inp * 1
                        Case 4
                            Outp = Inp * 1.0E+7
                        Case 5
                            Outp = Inp * 0.000239005736
                        Case 6
                            Outp = Inp * 0.239005736
                        Case 7
                            Outp = Inp * 2.77777777778E-7
                        Case 8
                            Outp = Inp * 1
                        Case 9
                            Outp = Inp * 0.737562149
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 0.101971621
                        Case 12
                            Outp = Inp * 1.0E+7
                    End Select

                ' Row 11 is row 3 times 9.80665, its column 3 factor. For example, 0.737562149 ×
                ' 9.80665 gives the 7.233013851 in column 9.
                Case 11
                    Select Case j
                        Case 0
                            Outp = Inp * 0.00929491076
                        Case 1
                            Outp = Inp * 9.80665E-6
                        Case 2
                            Outp = Inp * 0.00980665
                        Case 3
                            Outp = Inp * 9.80665
                        Case 4
                            Outp = Inp * 9.80665E+7
                        Case 5
                            Outp = Inp * 0.0023438456
                        Case 6
                            Outp = Inp * 2.343845602
                        Case 7
                            ' 2.72406944444E-6 is 9.80665 / 3.6E+6.
                            Outp = Inp * 2.72406944444E-6
                        Case 8
                            Outp = Inp * 9.80665
                        Case 9
                            Outp = Inp * 7.233013851
                        Case 10
                            Outp = Inp * 9.80665
                        Case 11
                            Outp = Inp * 1
                        Case 12
                            Outp = Inp * 9.80665E+7
                    End Select

                Case 12
                    Select Case j
                        Case 0
                            Outp = Inp * 9.47817120313E-11
                        Case 1
                            Outp = Inp * 1.0E-13
                        Case 2
                            Outp = Inp * 1.0E-10
                        Case 3
                            Outp = Inp * 1.0E-7
                        Case 4
                            Outp = Inp * 1
                        Case 5
                            Outp = Inp * 2.39005736138E-11
                        Case 6
                            Outp = Inp * 2.39005736138E-8
                        Case 7
                            Outp = Inp * 2.77777777778E-14
                        Case 8
                            Outp = Inp * 1.0E-7
                        Case 9
                            Outp = Inp * 7.37562149277E-8
                        Case 10
                            Outp = Inp * 1.0E-7
                        Case 11
                            Outp = Inp * 1.01971621298E-8
                        Case 12
                            ' This is a diagonal entry, so a value converted to the same unit
                            ' comes back unchanged apart from Single rounding.
                            Outp = Inp * 1
                    End Select
            End Select

            ' The implicit Single to String conversion uses the current culture and shows very
            ' large or small results in exponent form, such as 1E+13.
            OutputenTxt.Text = Outp
        End If

    End Sub

    ''' <summary>
    ''' The body is empty, so clicking Energy runs no code of its own here.
    ''' </summary>
    Private Sub Energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Energy.Click

    End Sub

    ''' <summary>
    ''' This runs whenever focus enters GroupBox9, but its body is empty, so the event has no
    ''' effect.
    ''' </summary>
    Private Sub GroupBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox9.Enter

    End Sub

    ''' <summary>
    ''' Like the GroupBox9 handler, this runs when focus enters GroupBox10 and does nothing.
    ''' </summary>
    Private Sub GroupBox10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox10.Enter

    End Sub
End Class
